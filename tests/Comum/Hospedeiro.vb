''' <summary>
''' The program as the tests reach a module: a main window on JalsaRia's frmMDIpadrao that registers
''' the modules in its logon as EVNOZO's mdiPRP does and logs on (the module host then loads them),
''' and the SOAP back end's stand-in, run in-process on a free port, that the base address points
''' at. Compiled into each test project, whose own part of this class gives what differs: Modulos
''' (the last one the module tested) and Aplicacao, the PRP's Codigos, IniciaServidor (the stand-in's
''' contracts and records), Aponta (which settings hold the base address), and optionally Prepara.
''' </summary>
Partial Friend Class Hospedeiro

    ' The application's PRP, as EVNOZO's Geral gives it, with the project's codes.
    Private Class PRP
        Inherits CGeralPRP

        Public Sub New()
            moApp = New CAppVB6(GetType(PRP).Assembly)
        End Sub

        Public Overrides ReadOnly Property CodeName() As String
            Get
                Return Codigos(0)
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
                Return Codigos(1)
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
                Return Codigos(2)
            End Get
        End Property
        Public Overrides ReadOnly Property PathPRP() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    ' The main window, registering the modules in its logon as EVNOZO's mdiPRP does.
    Partial Friend Class MDI
        Inherits frmMDIpadrao

        Private moPRP As New PRP

        Public Overrides ReadOnly Property objPRP() As CGeralPRP
            Get
                Return moPRP
            End Get
        End Property

        Protected Overrides Function EfetuaLogon() As Boolean
            For Each sModulo As String In Modulos
                goAutoMod.RegistraAM(sModulo, LCase(sModulo) & ".geral", Aplicacao)
            Next
            Return MyBase.EfetuaLogon()
        End Function

        Public ReadOnly Property AutoModulos() As Object
            Get
                Return goAutoMod
            End Get
        End Property
    End Class

    ' The project's own preparation of a main window once it is open.
    Partial Private Shared Sub Prepara(ByVal oMDI As MDI)
    End Sub

    Private Shared moServidor As SoapServices.Servidor
    Private Shared moPrincipal As MDI

    ''' <summary>
    ''' Starts the SOAP stand-in once (free port) and points every environment's base address at it
    ''' (on each call, so that a test that moved it gets it back).
    ''' </summary>
    Friend Shared Function Servidor() As SoapServices.Servidor
        If moServidor Is Nothing Then moServidor = IniciaServidor()
        Aponta(moServidor.EnderecoBase)
        Return moServidor
    End Function

    ''' <summary>The settings (My.Settings) of the assembly of oTipo.</summary>
    Private Shared Function Configuracoes(ByVal oTipo As Type) As Configuration.ApplicationSettingsBase
        Return oTipo.Assembly.GetType(oTipo.Namespace & ".My.MySettings").GetProperty("Default").GetValue(Nothing)
    End Function

    ''' <summary>Points every environment's base address of oConfig at sEndereco.</summary>
    Private Shared Sub Aponta(ByVal oConfig As Configuration.ApplicationSettingsBase, ByVal sEndereco As String)
        For Each sNome As String In {"EnderecoServicosProducao", "EnderecoServicosDesenvolvimento", "EnderecoServicosHomologacao"}
            oConfig(sNome) = sEndereco
        Next
    End Sub

    ''' <summary>The file sNome beside the tests' assembly (a data file of the project).</summary>
    Friend Shared Function Arquivo(ByVal sNome As String) As String
        Return IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(Hospedeiro).Assembly.CodeBase).LocalPath), sNome)
    End Function

    ''' <summary>
    ''' Opens a main window and waits for its logon, which loads the modules. Dialogs that open on
    ''' the way are closed and their texts added to sDialogos.
    ''' </summary>
    Friend Shared Function Abre(ByRef sDialogos As String) As MDI
        Servidor()
        ' frmMDIpadrao's New drops the windows' synchronization context, under which a web-service
        ' call now and then waits for its reply until the timeout under Mono.
        Dim oMDI As New MDI
        Dim sModulo As String = Modulos.Last
        sDialogos &= FechaDialogos(
            Sub()
                oMDI.Show()
                Dim tLimite As Date = Now.AddSeconds(30)
                ' Logged on (its title shows the client) and the module loaded (by this window's logon:
                ' the module host outlives a window).
                Do Until oMDI.Text.Contains("[") AndAlso oMDI.AutoModulos IsNot Nothing AndAlso oMDI.AutoModulos.PegaAutoModulo(sModulo) IsNot Nothing
                    If Now > tLimite Then Throw New TimeoutException("O módulo " & sModulo & " não foi carregado.")
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
            End Sub)
        Prepara(oMDI)
        Return oMDI
    End Function

    ''' <summary>The main window that tests share, opened once.</summary>
    Private Shared Function Principal() As MDI
        If moPrincipal Is Nothing Then moPrincipal = Abre("")
        Return moPrincipal
    End Function

    ''' <summary>The module host of the shared main window.</summary>
    Friend Shared ReadOnly Property AutoModulos() As Object
        Get
            Return Principal().AutoModulos
        End Get
    End Property

    ''' <summary>The module tested, of oMDI or of the shared main window.</summary>
    Friend Shared Function Modulo(Optional ByVal oMDI As MDI = Nothing) As CGeralPRA
        Return If(oMDI, Principal()).AutoModulos.PegaAutoModulo(Modulos.Last)
    End Function

    ''' <summary>
    ''' Clicks the menu item through the module host, as the main window does, and returns the
    ''' window the module opened for it.
    ''' </summary>
    Friend Shared Function ClicaMenu(ByVal sMenu As String) As Form
        Dim oMDI As MDI = Principal()
        Dim aAntes As Form() = oMDI.MdiChildren
        oMDI.AutoModulos.ClickMenu(sMenu)
        Application.DoEvents()
        Return oMDI.MdiChildren.Except(aAntes).Single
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
    ''' Clicks the button named sNome inside oRaiz (a list's search is "btnLocalizar") as the user
    ''' would, and lets the windows handle what it did.
    ''' </summary>
    Friend Shared Sub Clica(ByVal oRaiz As Control, ByVal sNome As String)
        Controle(Of Button)(oRaiz, sNome).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the button named sNome inside oRaiz once the window's message loop runs again (so
    ''' that a window it opens is seen by FechaDialogos): the way to click from oNaJanela.
    ''' </summary>
    Friend Shared Sub ClicaDepois(ByVal oRaiz As Control, ByVal sNome As String)
        Dim oBotao As Button = Controle(Of Button)(oRaiz, sNome)
        oRaiz.BeginInvoke(New Action(AddressOf oBotao.PerformClick))
    End Sub

    ''' <summary>
    ''' The rows of the list, each one its cells of the named columns joined by "|".
    ''' </summary>
    Friend Shared Function Linhas(ByVal oLista As prLista, ParamArray asColunas() As String) As String()
        Return Enumerable.Range(0, oLista.ContaItens).Select(Function(i) String.Join("|", asColunas.Select(Function(c) oLista.Item(c, i)))).ToArray
    End Function

    Private Shared Function TextosDe(ByVal oControle As Control) As String
        Dim sTexto As String = oControle.Text
        For Each oFilho As Control In oControle.Controls
            sTexto &= "|" & TextosDe(oFilho)
        Next
        Return sTexto
    End Function

End Class
