' The tests share one main window and its controls: they run one at a time, on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The host's part, as the TEM module's main window would do it: a main window on JalsaRia's
''' frmMDIpadrao that registers FENROREL with the module host before it logs on; and the SOAP
''' stand-in with the test's records, where the setting of the SIT/SCA services' address points.
''' </summary>
Friend Class Hospedeiro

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

    Private Class Janela
        Inherits frmMDIpadrao
        Private moPRP As New PRP
        Public Overrides ReadOnly Property objPRP() As CGeralPRP
            Get
                Return moPRP
            End Get
        End Property
        Public ReadOnly Property AutoModulos() As Object
            Get
                Return goAutoMod
            End Get
        End Property
        Protected Overrides Function EfetuaLogon() As Boolean
            goAutoMod.RegistraAM("FENROREL", "fenrorel.geral", "TEM")
            Return MyBase.EfetuaLogon()
        End Function
    End Class

    Private Shared moJanela As Janela
    Private Shared moServidor As SoapServices.Servidor

    ''' <summary>
    ''' The module host of the main window, started once for every test.
    ''' </summary>
    Friend Shared ReadOnly Property AutoModulos() As Object
        Get
            Inicia()
            Return moJanela.AutoModulos
        End Get
    End Property

    Friend Shared ReadOnly Property Modulo() As JalsaRia.CGeralPRA
        Get
            Return AutoModulos.PegaAutoModulo("FENROREL")
        End Get
    End Property

    Private Shared Sub Inicia()
        If moJanela IsNot Nothing Then Return
        moServidor = SoapServices.Servidor.Inicia(0, {GetType(FENROREL.Geral).Assembly.Location, GetType(PRInfraStr.Servidor.FunServ).Assembly.Location},
                                                  IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(Hospedeiro).Assembly.CodeBase).LocalPath), "Dados.xml"))
        ' The setting of the SIT/SCA services' address, pointed at the stand-in.
        PRInfraStr.Servidor.FunServ.EnderecoServicos = moServidor.EnderecoBase
        moJanela = New Janela
        Dim sDialogos As String = FechaDialogos(
            Sub()
                moJanela.Show()
                Dim tLimite As Date = Now.AddSeconds(30)
                Do While moJanela.AutoModulos Is Nothing OrElse moJanela.AutoModulos.PegaAutoModulo("FENROREL") Is Nothing
                    If Now > tLimite Then Throw New TimeoutException("O módulo FENROREL não foi carregado.")
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
            End Sub)
        ' The user's preference of the main window: the lists keep their criteria shown after a
        ' search.
        Modulo.ObjInterface.NaoAutoOcultarPainelCriterios = True
    End Sub

    ''' <summary>
    ''' Runs the action; every modal window that opens meanwhile is closed, and its texts returned.
    ''' </summary>
    Friend Shared Function FechaDialogos(ByVal oAcao As Action) As String
        Dim sDialogos As String = ""
        Dim oGuarda As New Timer With {.Interval = 200}
        AddHandler oGuarda.Tick, Sub()
                                     For Each oJanela As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If oJanela.Modal Then
                                             sDialogos &= Textos(oJanela) & vbNewLine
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

    Private Shared Function Textos(ByVal oControle As Control) As String
        Dim sTexto As String = oControle.Text
        For Each oFilho As Control In oControle.Controls
            sTexto &= "|" & Textos(oFilho)
        Next
        Return sTexto
    End Function

    ''' <summary>
    ''' Clicks a button of the list (its search "btnLocalizar") as the user would.
    ''' </summary>
    Friend Shared Sub Clica(ByVal oControle As Control, ByVal sNome As String)
        Dim oBotao As Button = oControle.Controls.Find(sNome, True).OfType(Of Button).First()
        oBotao.PerformClick()
        Application.DoEvents()
    End Sub

End Class
