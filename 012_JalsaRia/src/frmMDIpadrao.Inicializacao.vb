' Builds the application's main MDI window. The window either runs on its own or is hosted by a
' VB6 MDI object passed to its constructor. Each shared-object property reads from that host when
' there is one and from module-level globals otherwise. Startup runs through InicializaAplicacao:
' it reads the version and settings from the PRP object, shows a splash, sets up components and
' menus, restores the saved window position, then starts a 50 ms timer and shows the form.
' AtualizarStatusMdi keeps the title, status bar and background in step with the login state and
' environment, using saturation and apply_cm to build a faded production backdrop.
Imports ObveTra.JALVIVIK1Com
Imports System.ComponentModel
Imports System.Drawing.Imaging

Partial Public Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these redeclarations hides the inherited Form event of the same name from the
    ''' Properties window and IntelliSense. A handler attached through a reference typed as
    ''' frmMDIpadrao binds to the shadowing event, while one attached through a Form-typed reference
    ''' still binds to the base event.
    ''' </summary>
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event QueryAccessibilityHelp As QueryAccessibilityHelpEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event QueryContinueDrag As QueryContinueDragEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event RegionChanged As RegionChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event RightToLeftChanged As RightToLeftChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event RightToLeftLayoutChanged As RightToLeftLayoutChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event Scroll As ScrollEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event Shown As ShownEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event SizeChanged As SizeChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event StyleChanged As StyleChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event SystemColorsChanged As SystemColorsChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event TabIndexChanged As TabIndexChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event TabStopChanged As TabStopChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event TextChanged As TextChangedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event Validated As ValidatedEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event Validating As ValidatingEventHandler
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shadows Event VisibleChanged As VisibleChangedEventHandler

    'ATENCAO: as variáveis declaradas abaixo devem ficar privadas para tratar
    '         as rotinas de "eventos delegados" como FRIEND (para não dar erro de compilação)
    '         Caso contrário dá-se o erro
    '                  Error 1    'JalsaRia.Form1.ImpTela.ExecRelClickEventHandler' is less
    '                  accessible than 'JalsaRia.Form1.ImpTela.ExecRelClick' [......]
    Private mbResizing As Boolean = False
    Private gbTabelasGDD As Boolean = False
    '-----------------------------------------------------------------------------------

    Private m_ChildFormNumber As Integer = 0

    ''' <summary>
    ''' Set to True only after startup has finished positioning the window, just before Timer1 is
    ''' enabled, so code that checks it can tell whether InicializaAplicacao has completed.
    ''' </summary>
    Private mbAppInicializada As Boolean = False
    Private mbExecTimer As Boolean = False
    ''' <summary>
    ''' Owned desaturated copy of the splash image, used as the production background.
    ''' AtualizarStatusMdi disposes the previous copy whenever it builds a new one.
    ''' </summary>
    Private moFundoProducao As Image

#Region " QueckReference "
    'itinc - tratamento dos eventos Load, Activated, Deactivate para as diversas telas
    Dim mbFirstActivatedRunning As Boolean
#End Region

#Region " Objetos internos "

    ''' <summary>
    ''' Created lazily by objPref on first use, so it stays Nothing until the PRP object can supply
    ''' its CodeName.
    ''' </summary>
    Protected WithEvents moPref As JalsaRia.Preferencias.ManutPref

#End Region

#Region " Construtores "

    ''--------------------------------------------------------------------------
    ''Procedimento: New
    ''Finalidade..: cria o formulário principal da aplicação
    ''--------------------------------------------------------------------------
    Public Sub New()
        ' Under Mono the web client hands its completions to the window thread's synchronization
        ' context, so a web-service call made from a window waits for itself until it times out:
        ' the program's windows run without one.
        WindowsFormsSynchronizationContext.AutoInstall = False
        ' Both steps must come before InitializeComponent. AutoInstall = False stops control
        ' creation from installing a context, and clearing the current one removes any context
        ' already set on this thread.
        System.Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        InitializeComponent()
        ' Nothing marks the standalone mode; every routing property below tests this field to
        ' choose between globals and the host.
        moMDIvb6 = Nothing
        ' The custom DesignMode check below matches the process name, so inside the IDE only the
        ' splash picture is shown and the environment pictures are hidden.
        If DesignMode Then
            picTeste.Visible = False
            picTreinamento.Visible = False
            PictureSplash.Visible = True
            mbFirstActivated = False
        Else
            PictureSplash.Visible = False
            ' InicializaAplicacao calls goFunGen directly, so startup depends on this assignment
            ' in the standalone, non-design path.
            goFunGen = New CFunGen
            mbFirstActivated = True
        End If
    End Sub

    ''--------------------------------------------------------------------------
    ''Procedimento: New
    ''Finalidade..: cria o formulário principal a partir do MDI Vb6
    ''--------------------------------------------------------------------------
    Public Sub New(ByRef frmMDIvb6 As Object)
        ' InitializeComponent runs here, but the goFunGen creation and the mbFirstActivated
        ' setup in the parameterless overload do not run for a hosted instance.
        InitializeComponent()
        ' Kept as a late-bound Object; property lookups such as objSysCOM and objPRP on it are
        ' resolved at run time.
        moMDIvb6 = frmMDIvb6
    End Sub

#End Region

#Region " Propriedades e Métodos da Classe "

#Region " Vb6 "
    ''--------------------------------------------------------------------------
    ''Função.....: objSysCOM() As CSysCOM;
    ''Finalidade.: retornar o objetos da CSysCOM
    ''--------------------------------------------------------------------------
    <Browsable(False)> _
    Public ReadOnly Property objSysCOM() As ObveTra.CSysCom
        Get
            ' Any failure, including one from a late-bound host call, is rethrown as a plain
            ' Exception with the same message and the original attached as InnerException.
            Try

                If moMDIvb6 Is Nothing Then
                    Return moSysCOM
                Else
                    Return moMDIvb6.objSysCOM
                End If

            Catch oExcept As Exception
                Throw New Exception(oExcept.Message, oExcept)
            End Try
        End Get
    End Property

    ''--------------------------------------------------------------------------
    ''Função.....: VersaoPRP() As String;
    ''Finalidade.: retornar a versão do sistema
    ''--------------------------------------------------------------------------
    Public ReadOnly Property VersaoPRP() As String
        Get
            Try

                If moMDIvb6 Is Nothing Then
                    Return gsVersaoPRP
                Else
                    Return moMDIvb6.VersaoPRP
                End If
            Catch oExcept As Exception
                Throw New Exception(oExcept.Message, oExcept)
            End Try

        End Get
    End Property

    ''--------------------------------------------------------------------------
    ''Função.....: objPRP() As CGeralPRP;
    ''Finalidade.: retornar o objeto PRP da aplicação
    ''--------------------------------------------------------------------------
    <Browsable(False)> _
    Public Overridable ReadOnly Property objPRP() As CGeralPRP
        Get
            Try
                If moMDIvb6 Is Nothing Then
                    ' A standalone base instance has no PRP object, so a form used without a host
                    ' must override this Overridable property. The D1Exception reaches callers
                    ' wrapped, as the InnerException of a plain Exception.
                    Throw New D1Exception("Objeto PRP deve ser criado pela aplicação!", D1Exception.enumTipoMensagem.MsgErro)
                End If
                Return moMDIvb6.objPRP

            Catch oExcept As Exception
                Throw New Exception(oExcept.Message, oExcept)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' retorno do Interface
    ''' </summary>

    Public ReadOnly Property objInterface() As EvraRia.CInterface
        Get
            Try
                If moMDIvb6 Is Nothing Then
                    Return goInterface
                Else
                    ' The hosted path walks three late-bound members; a failure at any step
                    ' surfaces through the catch below.
                    Return moMDIvb6.objPRP.AMglobal.pInterface
                End If

            Catch oExcept As Exception
                Throw New Exception(oExcept.Message, oExcept)
            End Try


        End Get
    End Property
    ''--------------------------------------------------------------------------
    ''Função.....: objFunGen() As CFunGen;
    ''Finalidade.: retornar o componente FunGen
    ''--------------------------------------------------------------------------
    Public ReadOnly Property objFunGen() As CFunGen
        Get
            Try

                If moMDIvb6 Is Nothing Then
                    Return goFunGen
                Else
                    Return moMDIvb6.objFunGen
                End If

            Catch oExcept As Exception
                Throw New Exception(oExcept.Message, oExcept)
            End Try
        End Get
    End Property

#End Region

#Region " VB/Net "
    ''--------------------------------------------------------------------------
    ''Função.....: objPref() As ManutPref;
    ''Finalidade.: retornar preferências da aplicação
    ''--------------------------------------------------------------------------
    Public Overridable Function objPref() As JalsaRia.Preferencias.ManutPref
        ' The first call fixes the preferences to the CodeName of the PRP object at that moment;
        ' later calls reuse the same instance.
        If moPref Is Nothing Then
            moPref = New Preferencias.ManutPref(Me.objPRP.CodeName)
        End If
        Return moPref
    End Function


    ''--------------------------------------------------------------------------
    ''Função.....: objTrataRptCrystalVbNet() As Object;
    ''Finalidade.: retorna um objeto de tratamento de relatorios Crystal
    ''Observação.: Formas derivadas deve implementar esta propriedade
    '             caso seja necessario reportar com Crystal
    ''--------------------------------------------------------------------------
    Public Overridable Function objTrataRptCrystalVbNet() As Object
        ' Returning Nothing means no Crystal handler is available; derived forms replace this when
        ' they report with Crystal.
        Return Nothing
    End Function

#End Region


#Region " Evento Load "


    ''--------------------------------------------------------------------------
    ''Procedimento: InicializaAplicacao
    ''Finalidade..: inicia os objetos, componentes e preferencias da aplicação
    ''--------------------------------------------------------------------------
    Private Sub InicializaAplicacao()
        ' sEtapa is updated before each stage, so the wrapped exception names the stage that
        ' failed, e.g. "Erro nos procedimentos de carga da janela de Splash".
        Dim sEtapa As String = "inicialização da aplicação"
        Try
            Cursor = Cursors.WaitCursor
            gsIniSysGer = Me.objPRP.ArquivoINI

            'Obtem versão e nome do sistema
            sEtapa = "obtenção da versão do sistema (objeto Modulo)"
            ' Minor is padded to two digits and Revision to four and appended only when positive:
            ' Major 3, Minor 7, Revision 12 gives "3.07.0012", and Revision 0 gives "3.07".
            gsVersaoPRP = Me.objPRP.Modulo.Major & "." & Format(Me.objPRP.Modulo.Minor, "00")
            If Val(Me.objPRP.Modulo.Revision) > 0 Then
                gsVersaoPRP = gsVersaoPRP + "." & Format(Me.objPRP.Modulo.Revision, "0000")
            End If
            ' The match is case-insensitive, so a Comments value of "beta 2" turns "3.07" into
            ' "3.07 beta 2".
            If Me.objPRP.Modulo.Comments.ToString.ToUpper.Contains("BETA") Then gsVersaoPRP = gsVersaoPRP + " " & Me.objPRP.Modulo.Comments

            goFunGen.SetaTituloAvisos(Me.objPRP.Modulo.Title & "  " & gsVersaoPRP)

            'Inicializa objetos da aplicação
            goFunGen.InicializaInfoApp(Me)

            'Verificar se aplicação não usará sistemas MTM.
            goFunGen.SetaAppSemMTM(Not Me.objPRP.UsarMTM)

            ' The main window stays hidden while the splash is shown and components load; it is
            ' shown again only after preferences are applied.
            Me.Hide()

            'Carrega a tela de Splash
            sEtapa = "carga da janela de Splash"
            ' The splash is owned by this form through Show(Me). FecharSplash closes it on
            ' success, and the Finally block closes it if a stage throws first.
            moSplash = New frmSplash
            moSplash.Show(Me)

            'Inicializa os componentes
            sEtapa = "inicialização dos componentes da aplicação"
            InicializaComponentes()

            'Trata o ambiente do menu e barra de ferramentas
            sEtapa = "abertura da janela principal"
            ' Menus are adjusted and then disabled, and the status is cleared with Apagar = True,
            ' so the window starts in the not-logged-in look.
            Me.AjustaAmbiente("")
            Me.DesabilitarMenu()

            'Ajusta o visual para não logado
            Me.AtualizarStatusMdi(True)

            'Obtém as preferências do usuário e posiciona o form principal
            If Me.objPref.CarregaPreferencias() Then
                Me.WindowState = Me.objPref.Configuracoes.MdiState
                Dim nLeft As Integer = Me.objPref.Configuracoes.MdiLeft
                ' Position is clamped on the primary screen only: a negative value or one beyond
                ' the working area resets to 0. For example, MdiLeft 2500 on a 1920-wide area
                ' becomes 0. Width and height are applied unchecked.
                If nLeft < 0 Then nLeft = 0
                If nLeft > Screen.PrimaryScreen.WorkingArea.Width Then nLeft = 0
                Dim nTop As Integer = Me.objPref.Configuracoes.MdiTop
                If nTop < 0 Then nTop = 0
                If nTop > Screen.PrimaryScreen.WorkingArea.Height Then nTop = 0
                Me.Location = New Point(nLeft, nTop)
                Me.Size = New Size(Me.objPref.Configuracoes.MdiWidth, Me.objPref.Configuracoes.MdiHeight)
                Me.mnuBtnLateraisPrListToolStripMenuItem.Checked = Me.objPref.Configuracoes.ForcarBotoesPrList
                ' Each menu check state is mirrored into goInterface. The criteria-panel flag is
                ' stored inverted, because the interface holds "do not auto-hide".
                goInterface.ForcarBotoesItensMenu = Me.objPref.Configuracoes.ForcarBotoesPrList
                Me.mnuBtnEsconderCriteriosListaAoLocalizar.Checked = Me.objPref.Configuracoes.EsconderPainelCriteriosAoLocalizar
                goInterface.NaoAutoOcultarPainelCriterios = Not Me.objPref.Configuracoes.EsconderPainelCriteriosAoLocalizar
            End If

            mbAppInicializada = True

            ' Enabled only after mbAppInicializada is set, so the first tick, about 50 ms later,
            ' sees the application as initialized.
            Timer1.Interval = 50 'ms
            Timer1.Enabled = True
            Me.Show()
            Me.Refresh()

            'Fecha tela de Splash.
            sEtapa = "fechamento da janela de splash"
            Call FecharSplash()

            ' Reached only when every stage above succeeded.
            bPergunta = True


        Catch oExcept As Exception
            Throw New Exception("Erro nos procedimentos de " & sEtapa, oExcept)

        Finally
            ' Covers the exception path; on success FecharSplash has already set moSplash to
            ' Nothing, so this does nothing.
            If moSplash IsNot Nothing Then
                moSplash.Close()
                moSplash = Nothing
            End If
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''--------------------------------------------------------------------------
    ''Procedimento: FecharSplash
    ''Finalidade..: fecha o e descarrega o formulário splash
    ''--------------------------------------------------------------------------
    Private Sub FecharSplash()
        If moSplash IsNot Nothing Then
            moSplash.Close()
            moSplash = Nothing
        End If
    End Sub

#End Region

#End Region

#Region " Evento ItemMenuClicado "

    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Try
                ' Detection relies on the host process name, compared in lower case; any error
                ' reading the process counts as not design mode.
                If LCase(Process.GetCurrentProcess.ProcessName) = "devenv" Then
                    Return True
                End If
                Return False
            Catch
                Return False
            End Try
        End Get
    End Property

    Public Property OpcoesMenuAplicacao() As ToolStrip
        Get
            Return moMenuPRP
        End Get
        Set(ByVal Value As ToolStrip)
            moMenuPRP = Value
        End Set
    End Property
    Friend Function IsMdiVB6() As Boolean
        Return Not (moMDIvb6 Is Nothing)
    End Function

    Friend ReadOnly Property pMdiVB6() As Object
        Get
            Return moMDIvb6
        End Get
    End Property


    ''' <summary>
    ''' Returns True as soon as one direct drop-down item is enabled. A Nothing band, a Nothing
    ''' collection or an empty collection gives False, and nested sub-items are not examined.
    ''' </summary>
    Protected Function HabilitaBand(ByRef oBand As ToolStripDropDownItem) As Boolean
        Dim lLoop As Integer
        Try
            If oBand IsNot Nothing Then
                If oBand.DropDownItems IsNot Nothing Then
                    If oBand.DropDownItems.Count > 0 Then
                        For lLoop = 0 To oBand.DropDownItems.Count - 1
                            If oBand.DropDownItems(lLoop).Enabled Then
                                Return True
                            End If
                        Next
                    End If
                End If
            End If
            Return False
        Catch oExcept As Exception
            Throw New Exception("Erro ao habilitar menu.", oExcept)
        End Try
    End Function

    ''' <summary>
    ''' Apagar is ByRef and may be set to True below, so a caller passing a variable sees that
    ''' change.
    ''' </summary>
    Private Sub AtualizarStatusMdi(Optional ByRef Apagar As Boolean = False)
        Dim bLogado As Boolean
        Dim iAmbiente As Integer
        Try

            ' With no system COM object the form is treated as logged out in environment 0, which
            ' matches no Select Case branch below.
            If moSysCOM Is Nothing Then
                bLogado = False : iAmbiente = 0
            Else
                bLogado = moSysCOM.Logado
                iAmbiente = moSysCOM.Ambiente
            End If

            ' Or evaluates both operands; both are plain Booleans here, so the result equals
            ' OrElse.
            If moSysCOM Is Nothing Or Apagar Then
                Me.Text = Me.objPRP.Title
                statusLbl1.Text = ""
                statusLbl2.Text = ""

            ElseIf bLogado Then
                'Atualiza o Texto do formulário principal
                If Trim$(moSysCOM.Cliente) = Trim$(moSysCOM.Setor) Then
                    Me.Text = Me.objPRP.Title & " [" & moSysCOM.Cliente & "]"
                Else
                    Me.Text = Me.objPRP.Title & " [" & moSysCOM.Cliente & "/" & moSysCOM.Setor & "]"
                End If

                'Atualiza a linha de status
                statusLbl1.Text = moSysCOM.Operador
                statusLbl2.Text = Trim$(moSysCOM.NomeOperador)
            Else
                Me.Text = Me.objPRP.Title
                If Me.objPRP.IsOffline Then
                    statusLbl1.Text = "Offline"
                    statusLbl2.Text = ""
                Else
                    ' Online but not logged in: forcing Apagar makes the background clear below,
                    ' as on the explicit clear path.
                    Apagar = True
                    statusLbl1.Text = ""
                    statusLbl2.Text = ""
                End If

            End If

            ' Replace leaves the text unchanged once the placeholder is gone, so only the first
            ' call has any effect.
            Me.mnuContentsToolStripMenuItem.Text = Replace(Me.mnuContentsToolStripMenuItem.Text, "<sistema>", Me.objPRP.Title)
            Me.mnuAboutToolStripMenuItem.Text = Replace(Me.mnuAboutToolStripMenuItem.Text, "<sistema>", Me.objPRP.Title)
            Me.mnuAboutToolStripMenuItem.Image = Me.Icon.ToBitmap

            If Apagar Then
                Me.BackgroundImage = Nothing
            Else

                'Só mude o papel de parede
                Select Case iAmbiente
                    Case ObveTra.enumAmbiente.Producao 'Produção

                        ' The new image is assigned before the old one is disposed, so the form
                        ' never holds a disposed image. Each call rebuilds the bitmap from
                        ' PictureSplash.
                        Dim oFundoAnterior As Image = moFundoProducao
                        moFundoProducao = saturation(PictureSplash.Image, 0.2F)
                        Me.BackgroundImage = moFundoProducao
                        If oFundoAnterior IsNot Nothing Then oFundoAnterior.Dispose()
                        Me.BackgroundImageLayout = ImageLayout.Center

                    Case ObveTra.enumAmbiente.Desenvolvimento 'Teste
                        Me.BackgroundImage = Me.picTeste.Image
                        Me.BackgroundImageLayout = ImageLayout.Stretch
                    Case ObveTra.enumAmbiente.Treinamento 'Treinamento
                        Me.BackgroundImage = Me.picTreinamento.Image
                        Me.BackgroundImageLayout = ImageLayout.Stretch

                    ' Unknown environments, including 0 when there is no COM object, leave the
                    ' current background as it is.
                    Case Else

                        'Nada, nada e nada.

                End Select
            End If

            '--------------
            Application.DoEvents()

        Catch oExcept As Exception
            ' An "Automation error" message, compared after trimming and in upper case, is ignored
            ' so the application keeps running; any other error goes to CFunGen.TrataErro and is
            ' not rethrown.
            If oExcept.Message.Trim.ToUpper = "AUTOMATION ERROR" Then
                'Mesmo que não seja possível atualizar o MDI o sistema continua a pleno vapor.
                'Não há necessidade de Error TRAP.
            Else
                CFunGen.TrataErro(oExcept)
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Builds a saturation matrix and applies it through apply_cm. The weights sum to 1, so gray
    ''' pixels keep their value: with s = 0.2, a gray row sums to 0.24688 + 0.2 + 0.48752 + 0.0656 =
    ''' 1. Pure red (1,0,0) becomes about (0.447, 0.247, 0.247).
    ''' </summary>
    Private Function saturation(ByVal img As Image, ByVal s As Single) As Image
        Dim cm As ColorMatrix

        ' The coefficients for (re)computing brightness (derived from NTSC primaries)
        Const cr = 0.3086F    ' Red weight
        ' cr + cg + cb = 1.0. Each of sr, sg and sb is (1 - s) times its weight, so at s = 1 the
        ' matrix is the identity, and at s = 0 every channel becomes the same luminance.
        Const cg = 0.6094F    ' Green weight
        Const cb = 0.082F     ' Blue weight

        ' These weights conserve luminance
        Dim sr, sg, sb As Single
        sr = (1 - s) * cr
        sg = (1 - s) * cg
        sb = (1 - s) * cb

        ' GDI+ multiplies the pixel as a row vector [R G B A 1] by this matrix. The fourth row
        ' scales alpha by s as well, so with s = 0.2 the result is both desaturated and drawn at
        ' 20 percent of its original opacity.
        cm = New ColorMatrix(New Single()() _
            {New Single() {sr + s, sr, sr, 0, 0}, _
             New Single() {sg, sg + s, sg, 0, 0}, _
             New Single() {sb, sb, sb + s, 0, 0}, _
             New Single() {0, 0, 0, s, 0}, _
             New Single() {0, 0, 0, 0, s}})

        Return apply_cm(img, cm)
    End Function


    ''' <summary>
    ''' Returns a new bitmap the same size as img, drawn through the color matrix. The source image
    ''' is not changed, and the caller owns the result and must dispose it.
    ''' </summary>
    Private Function apply_cm(ByVal img As Image, ByVal cm As ColorMatrix) As Image
        Dim bm As Bitmap = New Bitmap(img.Width, img.Height)
        Dim g As Graphics = Graphics.FromImage(bm)
        Dim ia As ImageAttributes = New ImageAttributes

        ia.SetColorMatrix(cm)

        ' Source and destination rectangles match, so pixels map one to one with no scaling; only
        ' the colors are transformed.
        g.DrawImage(img, New Rectangle(0, 0, img.Width, img.Height), 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, ia)
        g.Dispose()
        ia.Dispose()

        Return bm
    End Function

#End Region

End Class
