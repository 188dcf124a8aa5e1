' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The host as the tests reach the module: a main window that registers PRAGFIDEVEDORES before
''' its logon (the module host then loads it), and the SOAP back end's stand-in, run in-process
''' with the debtors' records of DadosDevedores.xml, that the module's base address points at.
''' </summary>
Friend Class Programa

    ' The application's PRP.
    Private Class PRP
        Inherits CGeralPRP

        Public Sub New()
            moApp = New CAppVB6(GetType(PRP).Assembly)
        End Sub

        Public Overrides ReadOnly Property CodeName() As String
            Get
                Return "GFI"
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
                Return "GFI"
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
                Return "GFI"
            End Get
        End Property
        Public Overrides ReadOnly Property PathPRP() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    ' The main window, registering the module in its logon.
    Friend Class MDI
        Inherits frmMDIpadrao

        Private moPRP As New PRP

        Public Overrides ReadOnly Property objPRP() As CGeralPRP
            Get
                Return moPRP
            End Get
        End Property

        Protected Overrides Function EfetuaLogon() As Boolean
            goAutoMod.RegistraAM("PRAGFIDEVEDORES", "pragfidevedores.geral", "GFI")
            Return MyBase.EfetuaLogon()
        End Function

        Public ReadOnly Property AutoModulos() As Object
            Get
                Return goAutoMod
            End Get
        End Property
    End Class

    Private Shared moServidor As SoapServices.Servidor
    Private Shared moMDI As MDI

    ''' <summary>
    ''' The base address settings of the module (PRAGFIDEVEDORES' My.Settings).
    ''' </summary>
    Friend Shared ReadOnly Property Configuracao() As Configuration.ApplicationSettingsBase
        Get
            Return GetType(PRAGFIDEVEDORES.Geral).Assembly.GetType("PRAGFIDEVEDORES.My.MySettings").GetProperty("Default").GetValue(Nothing)
        End Get
    End Property

    ''' <summary>
    ''' Starts the SOAP stand-in once (free port, the tests' records) and points every
    ''' environment's base address of the module at it.
    ''' </summary>
    Friend Shared Function Servidor() As SoapServices.Servidor
        If moServidor Is Nothing Then
            moServidor = SoapServices.Servidor.Inicia(0, {GetType(PRAGFIDEVEDORES.Geral).Assembly.Location}, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DadosDevedores.xml"))
        End If
        For Each sNome As String In {"EnderecoServicosProducao", "EnderecoServicosDesenvolvimento", "EnderecoServicosHomologacao"}
            Configuracao(sNome) = moServidor.EnderecoBase
        Next
        Return moServidor
    End Function

    ''' <summary>
    ''' The main window, opened once, after its logon (which loads the module). Dialogs that open
    ''' on the way are closed and their texts added to sDialogos.
    ''' </summary>
    Friend Shared Function Abre(Optional ByRef sDialogos As String = "") As MDI
        Servidor()
        If moMDI Is Nothing Then
            moMDI = New MDI
            sDialogos &= FechaDialogos(
                Sub()
                    moMDI.Show()
                    Dim tLimite As Date = Now.AddSeconds(30)
                    Do While Not moMDI.Text.Contains("[") And Now < tLimite
                        Application.DoEvents()
                        Threading.Thread.Sleep(20)
                    Loop
                End Sub)
        End If
        Return moMDI
    End Function

    Friend Shared Function Modulo() As PRAGFIDEVEDORES.Geral
        Return CType(Abre().AutoModulos, Object).PegaAutoModulo("PRAGFIDEVEDORES")
    End Function

    ''' <summary>
    ''' Clicks the menu item through the module host, as the main window does, and returns the
    ''' window the module opened for it.
    ''' </summary>
    Friend Shared Function ClicaMenu(ByVal sMenu As String) As Form
        Dim oMDI As MDI = Abre()
        Dim aAntes As Form() = oMDI.MdiChildren
        CType(oMDI.AutoModulos, Object).ClickMenu(sMenu)
        Application.DoEvents()
        Return oMDI.MdiChildren.Except(aAntes).Single
    End Function

    ''' <summary>
    ''' The control of the window with that name.
    ''' </summary>
    Friend Shared Function Controle(Of T As Control)(ByVal oJanela As Control, ByVal sNome As String) As T
        Return CType(oJanela.Controls.Find(sNome, True).Single, T)
    End Function

    ''' <summary>
    ''' Clicks the Localizar button of the list, as the user does.
    ''' </summary>
    Friend Shared Sub Localiza(ByVal oLista As prLista)
        Controle(Of Button)(oLista, "btnLocalizar").PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The rows of the list, each one its cells of the named columns joined by "|".
    ''' </summary>
    Friend Shared Function Linhas(ByVal oLista As prLista, ParamArray asColunas() As String) As String()
        Return Enumerable.Range(0, oLista.ContaItens).Select(Function(i) String.Join("|", asColunas.Select(Function(c) oLista.Item(c, i)))).ToArray
    End Function

    ''' <summary>
    ''' Runs the action; every modal window that opens meanwhile is closed, and its texts
    ''' returned.
    ''' </summary>
    Friend Shared Function FechaDialogos(ByVal oAcao As Action) As String
        Dim sDialogos As String = ""
        Dim oGuarda As New Timer With {.Interval = 200}
        AddHandler oGuarda.Tick, Sub()
                                     For Each oJanela As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If oJanela.Modal Then
                                             sDialogos &= TextosDe(oJanela) & vbNewLine
                                             If Not oJanela.IsDisposed AndAlso oJanela.Visible Then oJanela.Close()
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

    Private Shared Function TextosDe(ByVal oControle As Control) As String
        Dim sTexto As String = oControle.Text
        For Each oFilho As Control In oControle.Controls
            sTexto &= "|" & TextosDe(oFilho)
        Next
        Return sTexto
    End Function

End Class
