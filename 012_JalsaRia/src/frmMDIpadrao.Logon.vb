#Region "Option(s)"

Option Explicit On
Option Infer Off

#End Region

#Region "Import(s)"

Imports JalsaRia.Sistema
Imports JalsaRia.Preferencias
Imports ObveTra
Imports System.Windows.Forms

#End Region

Partial Public Class frmMDIpadrao
    Inherits System.Windows.Forms.Form

    Public Sub InfoStatus(ByVal vMsg As String, Optional ByVal bMostraEnviaRecebe As Boolean = False)
        Try
            ' Messages go to the VB6 host window when there is one, else to the splash screen
            ' while it is open, else to this form's status bar.
            If moMDIvb6 Is Nothing Then
                If moSplash Is Nothing Then
                    If bMostraEnviaRecebe Then
                        statusLbl3.Text = vMsg
                        ' Repaints the label at once during long steps. AtualizarStatusBar then
                        ' sets the same text and pumps messages again.
                        Application.DoEvents()
                    End If
                    AtualizarStatusBar(3, vMsg)
                Else
                    moSplash.SetaMensagem(vMsg)
                End If
            Else
                moMDIvb6.InfoStatus(vMsg, bMostraEnviaRecebe)
            End If
        Catch ex As Exception
            ' Keeps the original exception as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub AtualizarStatusBar(ByVal nPanel As Byte, Optional ByVal sMensagem As String = "", Optional ByVal nQuantidadeLista As Integer = -1)
        Select Case nPanel
            Case 0 'Default
                statusLbl3.Text = ""
            Case 1 'Informações da Lista
                ' -1 is the default and means no count to show. A count of 1 gives "1 item
                ' listado" and 5 gives "5 itens listados".
                If nQuantidadeLista = -1 Then
                    statusLbl3.Text = ""
                ElseIf nQuantidadeLista = 0 Then
                    statusLbl3.Text = "Nenhum item listado"
                Else
                    statusLbl3.Text = nQuantidadeLista & IIf(nQuantidadeLista = 1, " item listado", " itens listados")
                End If
            Case 2 'Cadastro
                statusLbl3.Text = sMensagem
            Case 3 'Informação Geral
                statusLbl3.Text = sMensagem
        End Select
        Application.DoEvents()
    End Sub

    Private Sub AjustaAmbiente(ByVal sCliente As String)
        Try
            If moSysCOM.Ambiente = enumAmbiente.Producao Then
                gsModoProducao = True
            Else
                gsModoProducao = False
                ' gbTreinamento is assigned only here, so in production it keeps its previous
                ' value.
                gbTreinamento = (moSysCOM.Ambiente = enumAmbiente.Treinamento)
            End If
            Application.DoEvents()
        Catch
            goFunGen.TrataErro(Me.Name & " - AjustaAmbiente", Nothing)
        End Try
    End Sub

    'Verifica estado do objeto progressbar e seta mensagens
    Private Sub AtivaProgressBar(ByVal iMostrar As enMostrarProgressBar, Optional ByVal sMensagem As String = "", Optional ByVal iValor As Integer = 0)
        If iMostrar = enMostrarProgressBar.MostrarBlocos Then 'Esconder as labels e mostrar o progressbar
            statusProgressBar.Style = ProgressBarStyle.Blocks
            statusProgressBar.Visible = True
            statusLbl3.Text = sMensagem
            statusLbl4.Visible = False
            statusLbl5.Visible = False
        ElseIf iMostrar = enMostrarProgressBar.MostrarAnimacao Then  'Esconder as labels e mostrar o progressbar
            statusProgressBar.Style = ProgressBarStyle.Marquee
            statusProgressBar.Visible = True
            statusLbl3.Text = sMensagem
            statusLbl4.Visible = False
            statusLbl5.Visible = False
        ElseIf iMostrar = enMostrarProgressBar.Atualizar Then  'Atualizar valor e caption da progressbar que está visível
            statusLbl3.Text = sMensagem
            ' Value must lie between the bar's Minimum and Maximum, or ProgressBar throws
            ' ArgumentOutOfRangeException.
            statusProgressBar.Value = iValor
        ElseIf iMostrar = enMostrarProgressBar.Esconder Then  'Contador para esconder a progressbar (dá tempo das mensagens serem mostradas)
            ' Does not hide anything now. Timer1_Tick hides the bar when it fires after 500 ms.
            Timer1.Interval = 500
        Else  'Esconder progressbar e mostrar labels do statusbar
            ' Handles EsconderImediatamente and any other value.
            statusProgressBar.Visible = False
            statusLbl3.Text = ""
            statusLbl4.Visible = True
            statusLbl5.Visible = True
        End If
    End Sub

    Private Sub frmMDIpadrao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this main window ends the whole application.
        Application.Exit()
    End Sub

    Private Sub frmMDIpadrao_Closing(ByVal eventSender As Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        Dim iCancel As Short
        Try

            'Gerý o Arquivo de preferencias do Sistema.***********************************************
            If objPref.CarregaPreferencias Then
                objPref.Configuracoes.MdiState = Me.WindowState
                objPref.Configuracoes.MdiHeight = Me.Size.Height
                objPref.Configuracoes.MdiWidth = Me.Size.Width
                objPref.Configuracoes.MdiTop = Me.Location.Y
                objPref.Configuracoes.MdiLeft = Me.Location.X
            End If
            ' Saved even when the preferences were not loaded, and before the exit question. The
            ' layout is therefore written even if the close is then cancelled.
            objPref.SalvaPreferencias()


            'Termina a Aplicacao
            iCancel = CShort(eventArgs.Cancel)
            If Encerrar(bPergunta) Then
                objPRP.FinalizaAplicacao()
            Else
                iCancel = -1
            End If


            ' CShort(True) is -1 and any nonzero Short converts back to True, so -1 cancels the
            ' close.
            eventArgs.Cancel = iCancel


        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub frmMDIpadrao_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Keeps the logon and the menu setup from running in the designer.
        If Not DesignMode Then
            Dim bErro As Boolean = False
            Dim x As Integer
            Try

                If Not moMenuPRP Is Nothing Then
                    'Esconde o menu do PRP no Menu Principal do Aplicativo
                    moMenuPRP.Visible = False
                End If

                'Remove a área de status bar
                AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)

                'Evento ligado ao formulário, para executar o logon 
                'e para os timers, serve para verificar se é o primeiro Load
                msEventosMenus = New Collection
                msMenus = New Collection

                'Lista os eventos do menu do Principal (Exceto MDI)
                For x = 0 To mnuGID.Items.Count - 1
                    ' Keyed by item name, so two top-level items with the same name make
                    ' Collection.Add throw.
                    msMenus.Add(mnuGID.Items(x).Name, mnuGID.Items(x).Name)
                Next

                'Inicializa o aplicativo
                InicializaAplicacao()

            Catch ex As Exception
                CFunGen.TrataErro(ex)
                bErro = True
            Finally
                If bErro Then
                    Try
                        ' bPergunta is passed to Encerrar in the closing handler. It is cleared
                        ' before every Close that follows an error or a termination.
                        bPergunta = False
                        Me.Close()
                    Catch
                    End Try
                End If

            End Try
        End If
    End Sub

    'Callback the event moSysCOM_Enviando.
    Private Sub moSysCOM_Enviando() Handles moSysCOM.Enviando

        ' Log message.
        MsgEnviaRecebe("Enviando transação...")

    End Sub

    'Callback the event moSysCOM_Logoff.
    Private Sub moSysCOM_Logoff() Handles moSysCOM.Logoff
        Try

            'Chama funcao que limpa objetos do Aplicativo
            EfetuaLogoff()

        Catch
            goFunGen.TrataErro(Me.Name & ".moSysCOM_Logoff", Nothing)
        End Try
    End Sub

    'Callback the event moSysCOM_LogonFim.
    Private Sub moSysCOM_LogonFim() Handles moSysCOM.LogonFim

        Try

            'Fecha janelas abertas pelo Aplicativo
            FechaJanelas()

            'Chama funcao que faz logon no sistema
            If Not DoEfetuaLogon(OrigemChamadaLogon.OutraAplicacao) Then

                'Chama funcao que limpa objetos do Aplicativo
                EfetuaLogoff()
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    'Callback the event moSysCOM_Recebendo.
    Private Sub moSysCOM_Recebendo() Handles moSysCOM.Recebendo

        ' Log message.
        MsgEnviaRecebe("Recebendo transação...")

    End Sub

    'Callback the event moSysCOM_Recebido.
    Private Sub moSysCOM_Recebido() Handles moSysCOM.Recebido

        Me.FecharEnviaRecebe(False)

    End Sub

    'Callback the event moSysCOM_Terminar.
    Private Sub moSysCOM_Terminar() Handles moSysCOM.Terminar
        Try

            bPergunta = False
            Me.Close()
            Application.DoEvents()
            Application.Exit()

        Catch
            goFunGen.TrataErro(Me.Name & ".moSysCOM_Terminar", Nothing)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Guards against re-entry, because the logon below calls Application.DoEvents and a
            ' pending Tick could run again. mbExecTimer is cleared and the timer re-enabled at the
            ' end of every path that does not leave through Exit Sub.
            If mbExecTimer Then Exit Sub
            mbExecTimer = True

            Timer1.Enabled = False

            ' Refreshed on every tick, which is once per second once the interval is back at 1000.
            statusLbl4.Text = Format(Today, "dd/MM/yyyy")
            statusLbl5.Text = Format(Now, "HH:mm")

            If mbFirstActivated Then
                If mbAppInicializada Then
                    mbFirstActivated = False
                    ' The splash closes before the logon, so the logon's InfoStatus messages go to
                    ' the status bar.
                    FecharSplash()
                    If DoEfetuaLogon(OrigemChamadaLogon.Inicializacao) Then
                        If objPRP.UsarMTM And Not objPRP.IsOffline And Me.ExibirJanelaUltimasAlteracoesSistema Then
                            goInterface.CarregaJanelaAlteracoesSistema(True, "", False)
                        End If
                    Else

                        'Nao eh a aplicacao execGVP, precisa fazer logoff para sair da aplicacao
                        EfetuaLogoff()
                    End If
                Else
                    ' The application is not initialised yet, so the logon is retried on the next
                    ' tick and mbFirstActivated stays True.
                    mbExecTimer = False
                    Timer1.Enabled = True
                    Exit Sub
                End If
            Else
                ' An interval other than 1000 means AtivaProgressBar(Esconder) set it to 500. This
                ' tick, 500 ms later, hides the progress bar and restores the one-second clock
                ' rate.
                If Timer1.Interval <> 1000 Then
                    'Resetando o progressbar
                    Timer1.Interval = 1000
                    AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)
                End If
            End If

        Catch ex As ExecGVPException
            ' ExecGVPException reaches here unchanged from DoEfetuaLogon. It shuts the window and
            ' the message loop without going through TrataErro.
            Me.Close()
            Application.ExitThread()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
        mbExecTimer = False
        Timer1.Enabled = True
    End Sub

    Private Sub MontaHelpAplicacao()

    End Sub

    Private Sub DesabilitarMenu()
        Dim x As Integer
        Dim oItemMenu As ToolStripItem
        Try

            'Mosta o titulo do form de acordo com as permissoes
            'do credenciado
            AtualizarStatusMdi(True)

            If objPRP.UsarMTM Then
                If moSysCOM.Logado Then
                    mnuLogonToolStripMenuItem.Text = "Logoff de " & moSysCOM.NomeOperador
                Else
                    mnuLogonToolStripMenuItem.Text = "Logon"
                End If
                mnuLogonToolStripMenuItem.Enabled = True
            Else
                mnuLogonToolStripMenuItem.Text = "Logon"
                mnuLogonToolStripMenuItem.Enabled = False
            End If

            'Libera o menu Principal no Menu Principal da aplicacao
            If Not moMenuPRP Is Nothing Then
                moMenuPRP.Visible = False
                Me.MainMenuStrip = mnuGID
                ' Runs backwards so that moving an item out of mnuGID does not shift the indexes
                ' still to be visited. Insert(0) into moMenuPRP then rebuilds the items in their
                ' original order. Only items whose names were not recorded in msMenus at Load are
                ' moved back.
                For x = mnuGID.Items.Count - 1 To 0 Step -1
                    If Not msMenus.Contains(mnuGID.Items(x).Name) Then
                        moMenuPRP.Items.Insert(0, mnuGID.Items(x))
                    End If
                Next
                'Retirando os eventos dos ítens de Menu selecionados
                For x = 1 To msEventosMenus.Count
                    oItemMenu = DirectCast(msEventosMenus.Item(x), System.Windows.Forms.ToolStripItem)
                    RemoveHandler oItemMenu.Click, AddressOf Me.ItemMenuClick
                    RemoveHandler oItemMenu.EnabledChanged, AddressOf Me.ItemMenuEnabled
                Next
                msEventosMenus.Clear()
            End If

            LimpaBarraFerramentas()

            'Desabilita menu de telas
            AssociaEventos(mnuFileMenu, False)
            AssociaEventos(mnuViewMenu, False)
            AssociaEventos(mnuWindowsMenu, False)
            AssociaEventos(mnuHelpMenu, False)

        Catch ex As Exception
            Throw New Exception("Erro ao desabilitar o menu!", ex)
        End Try
    End Sub

    Private Sub LimpaBarraFerramentas()
        Dim x As Integer

        'Limpa a barra de ferramentas
        mnuBloquearSecaoToolStripMenuItem.Enabled = moSysCOM.Logado
        mnuTrocarSenhaToolStripMenuItem.Enabled = moSysCOM.Logado
        mnuBancosDeDadosToolStripMenuItem.Enabled = True
        mnuAtualizacaoDeTabelasToolStripMenuItem.Enabled = moSysCOM.Logado
        mnuModulosExternosToolStripMenuItem.Enabled = moSysCOM.Logado
        mnuMensagensRecebidasToolStripMenuItem.Enabled = moSysCOM.Logado
        ' Visible only when a derived form overrides ExibirMenuPreferencias to return True.
        mnuPreferenciasToolStripMenuItem.Visible = ExibirMenuPreferencias()

        'Limpa Barra de Ferramentas
        For x = 0 To tlbGID.Items.Count - 1
            ' Toolbar buttons were given a Click handler in AssociaEventos, and it is removed
            ' before the buttons are discarded.
            RemoveHandler tlbGID.Items(x).Click, AddressOf Me.ItemMenuClick
        Next
        tlbGID.Items.Clear()

        DesassociaEventos(Me.mnuFileMenu)
        DesassociaEventos(Me.mnuViewMenu)
        DesassociaEventos(Me.mnuWindowsMenu)
        DesassociaEventos(Me.mnuHelpMenu)

    End Sub

    Private Sub DesassociaEventos(ByVal oItemMenu As ToolStripItem)
        Dim bTemFilhos As Boolean
        Dim oMenu As ToolStripMenuItem
        Dim oMenuTemp As ToolStripMenuItem
        Dim oItemTemp As Object

        Try

            If TypeOf oItemMenu Is ToolStripMenuItem Then
                'Varre os ítens e elimina as chamadas dos ítens de menus habilitados
                bTemFilhos = False
                oMenu = CType(oItemMenu, ToolStripMenuItem)
                If oMenu.DropDownItems.Count > 0 Then

                    'Varre os subItems do menu
                    For Each oItemTemp In oMenu.DropDownItems
                        ' Only separators are skipped. Any other drop-down item that is not a
                        ' ToolStripMenuItem makes the cast throw InvalidCastException.
                        If Not (TypeOf oItemTemp Is ToolStripSeparator) Then
                            oMenuTemp = CType(oItemTemp, ToolStripMenuItem)
                            ' Only leaf items get handlers and are recorded. A parent with
                            ' children is recursed into instead.
                            If oMenuTemp.DropDownItems.Count > 0 Then
                                'Tem Sub Menu
                                call DesassociaEventos(oMenuTemp)
                            Else
                                'Tem MenuItem
                                RemoveHandler oMenuTemp.Click, AddressOf Me.ItemMenuClick
                                RemoveHandler oMenuTemp.EnabledChanged, AddressOf Me.ItemMenuEnabled
                            End If
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            Throw New Exception("Erro ao desassociar eventos de menus!", ex)
        End Try

    End Sub

    Private Sub AssociaEventos(ByVal oItemMenu As ToolStripItem, ByVal bVerificaBarra As Boolean)
        Dim bTemFilhos As Boolean
        Dim bAdicionaSeparador As Boolean
        Dim bAdicionaToolBar As Boolean
        Dim oMenu As ToolStripMenuItem
        Dim oMenuTemp As ToolStripMenuItem
        Dim oItemTemp As Object
        Dim oItemTool As ToolStripItem


        Try

            If TypeOf oItemMenu Is ToolStripMenuItem Then
                'Varre os ítens e elimina as chamadas dos ítens de menus habilitados
                bTemFilhos = False
                oMenu = CType(oItemMenu, ToolStripMenuItem)
                If oMenu.DropDownItems.Count > 0 Then
                    'Varre os subItems do menu
                    bAdicionaSeparador = True
                    For Each oItemTemp In oMenu.DropDownItems
                        If Not (TypeOf oItemTemp Is ToolStripSeparator) Then
                            oMenuTemp = CType(oItemTemp, ToolStripMenuItem)
                            If oMenuTemp.DropDownItems.Count > 0 Then
                                'Tem Sub Menu
                                AssociaEventos(oMenuTemp, bVerificaBarra)
                            Else
                                'Tem MenuItem
                                AddHandler oMenuTemp.Click, AddressOf Me.ItemMenuClick
                                AddHandler oMenuTemp.EnabledChanged, AddressOf Me.ItemMenuEnabled
                                ' Recorded so that DesabilitarMenu can remove the Click and
                                ' EnabledChanged handlers later. The collection has no key, so an
                                ' item associated twice is recorded twice.
                                msEventosMenus.Add(oMenuTemp)

                                'Adiciona o ítem na barra de ferramentas se tiver ícone
                                If Not oMenuTemp.Image Is Nothing Then
                                    bAdicionaToolBar = True
                                    ' Only the module menus inserted in HabilitarMenu pass True.
                                    ' With the default override returning False, their items get
                                    ' no toolbar button. The standard menus pass False, so every
                                    ' leaf item with an image gets one.
                                    If bVerificaBarra Then
                                        bAdicionaToolBar = AdicionarItemBarraFerramentas(oMenuTemp.Name)
                                    End If
                                    If bAdicionaToolBar Then
                                        'Verifica se tem Separador
                                        If bAdicionaSeparador Then
                                            oItemTool = New ToolStripSeparator
                                            tlbGID.Items.Add(oItemTool)
                                            bAdicionaSeparador = False
                                        End If
                                        oItemTool = New ToolStripMenuItem
                                        oItemTool.Image = oMenuTemp.Image
                                        oItemTool.Text = oMenuTemp.Text
                                        oItemTool.DisplayStyle = ToolStripItemDisplayStyle.Image
                                        ' For example "&Abrir..." becomes "Abrir".
                                        oItemTool.ToolTipText = oMenuTemp.Text.Replace("...", "").Replace("&", "")
                                        oItemTool.Name = oMenuTemp.Name
                                        ' Copied once, at the moment the button is created.
                                        oItemTool.Enabled = oMenuTemp.Enabled
                                        tlbGID.Items.Add(oItemTool)
                                        AddHandler oItemTool.Click, AddressOf Me.ItemMenuClick
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            Throw New Exception("Erro ao associar eventos de menus!", ex)
        End Try

    End Sub

    Protected Overridable Function ExibirMenuPreferencias() As Boolean
        Return False
    End Function

    Protected Overridable Function ExibirJanelaUltimasAlteracoesSistema() As Boolean
        Return False
    End Function

    Protected Overridable Sub HabilitarItensMenu()

    End Sub

    Protected Overridable Function AdicionarItemBarraFerramentas(ByVal sToolName As String) As Boolean
        'Retorne true para que o item de menu seja adicionado e false para impedir que isso aconteça
        Return False
    End Function

    Public ReadOnly Property MenuStripMDI As MenuStrip
        Get
            Return Me.mnuGID
        End Get
    End Property

    Private Sub HabilitarMenu()
        Dim x As Integer
        Dim sMenuTitulo As String
        Try

            If objPRP.UsarMTM Then
                If moSysCOM.Logado Then
                    mnuLogonToolStripMenuItem.Text = "Logoff de " & moSysCOM.NomeOperador
                Else
                    mnuLogonToolStripMenuItem.Text = "Logon"
                End If
                mnuLogonToolStripMenuItem.Enabled = True
            Else
                mnuLogonToolStripMenuItem.Text = "Logon"
                mnuLogonToolStripMenuItem.Enabled = False
            End If

            LimpaBarraFerramentas()

            'Habilita menu de telas
            AssociaEventos(mnuFileMenu, False)

            'Inclui menu principal
            If Not (moMenuPRP Is Nothing) Then
                'Mostra o menu do PRP no Menu Principal do Aplicativo
                moMenuPRP.Visible = False
                Me.MainMenuStrip = mnuGID
                sMenuTitulo = ""
                For x = 0 To moMenuPRP.Items.Count - 1
                    ' Each pass moves the current first item of moMenuPRP, because inserting it
                    ' into mnuGID takes it out of moMenuPRP. The loop bound is read once, so it
                    ' runs for the original count. With items A, B and C, they land at positions
                    ' 2, 3 and 4 of mnuGID in the same order.
                    sMenuTitulo = moMenuPRP.Items(0).Name.ToString
                    mnuGID.Items.Insert(x + 2, moMenuPRP.Items(0))
                    ' The moved item is looked up by its name once it is inside mnuGID.
                    AssociaEventos(mnuGID.Items(sMenuTitulo), True)
                Next
            End If

            'Habilita menu de telas
            AssociaEventos(Me.mnuViewMenu, False)
            AssociaEventos(Me.mnuWindowsMenu, False)
            AssociaEventos(Me.mnuHelpMenu, False)

            'Monta o Menu de Help
            MontaHelpAplicacao()

            'Chama função para habilitar ítens de menus de acordo com permissões
            HabilitarItensMenu()

        Catch ex As Exception
            Throw New Exception("Erro ao habilitar os menus!", ex)
        End Try
    End Sub

    Private Sub HabilitarMenuOffline()
        Try

            If objPRP.IsOffline Then
                HabilitarMenu()
            Else
                DesabilitarMenu()
            End If

        Catch ex As Exception
            Throw New Exception("Erro ao habilitar o menu offline!", ex)
        End Try
    End Sub

    Private Sub InicializaGDD()
        On Error GoTo ErrorHandler
        gbTabelasGDD = False
        Dim oTrataBD As GDDtrataBD
        ' One-element array, which RetornaSistemas fills.
        Dim oSistemas(0) As tpSistemasGDD
        goAutoMod.RetornaSistemas(oSistemas)

        On Error Resume Next
        ' If TrataBD cannot be read, the routine exits without an error and gbTabelasGDD stays
        ' False.
        oTrataBD = objPRP.TrataBD
        If Err.Number <> 0 Then
            Exit Sub
        End If

        On Error Resume Next
        oTrataBD.InicializaInfoSistema(objPRP.GDDModuloID, CShort(objPRP.GDDVersaoModulo))
        If Err.Number <> 0 Then
            ' If the first call raises an error, the same call is made once more. An error from
            ' the retry is ignored because Resume Next is still active.
            oTrataBD.InicializaInfoSistema(objPRP.GDDModuloID, CShort(objPRP.GDDVersaoModulo))
        End If

        On Error GoTo ErrorHandler
        If Logado Then
            oTrataBD.AtualizaTodasTabelas(oSistemas)
        Else
            CObj(goAutoMod).PassaCSysCom()
        End If

        oTrataBD = Nothing
        ' Set only after every step above has completed.
        gbTabelasGDD = True
        Exit Sub

ErrorHandler:
        goFunGen.TrataErro("gsubInicilizaGDD", Err)
    End Sub

    Private Function DoEfetuaLogon(ByVal origem As OrigemChamadaLogon) As Boolean
        Try
            If goAutoMod Is Nothing Then Throw New Exception("Gerenciador de Automódulos não está carregado!")
            Return EfetuaLogon()
        Catch ex As ExecGVPException
            ' Rethrown as the same type so that Timer1_Tick can catch it. Every other error is
            ' wrapped with the origin of the call.
            Throw ex
        Catch ex As Exception
            Throw New Exception("Erro '" & ex.Message & "' no procedimento de Logon originado por " + origem.ToString + ".", ex)
        End Try
    End Function

    Protected Overridable Function EfetuaLogon() As Boolean

        'Verifica se já tem uma execução corrente
        'Retorna se já existir uma chamada a essa funçao
        If bEfetuandoLogon Then Exit Function
        Try
            bEfetuandoLogon = True

            'Inicializa o status bar
            InfoStatus("Efetuando Logon")
            Application.DoEvents()

            'Desabilita o Menu para não haver duas chamadas ao mesmo método
            DesabilitarMenu()

            'Efetua Logon no Gerenciador de Backup ou Servidor
            If objPRP.UsarMTM Then
                'Verifica se tem que fazer Logon
                If Not moSysCOM.Logado Then
                    'Se As rotinas de Logon no Servidor não foram executadas
                    If Not moSysCOM.EfetuaLogon Then

                        'Verifica se está executando em modo Off-Line
                        If objPRP.IsOffline Then
                            ' Jumps past credential validation, the version check and IniciaLogon,
                            ' and continues with the offline setup.
                            GoTo AjustaOffLine
                        Else
                            'Desabilita Menu para impedir que não seja possível chamar outras telas
                            DesabilitarMenu()
                            ' Exit Try still runs Finally, and the function returns False with the
                            ' menus disabled.
                            Exit Try
                        End If
                    End If

                    ' The messaging logon can report success without leaving the operator logged
                    ' on, so the state is checked again.
                    If Not moSysCOM.Logado Then
                        'Verifica se está executando em modo Off-Line
                        If objPRP.IsOffline Then
                            GoTo AjustaOffLine
                        Else
                            'Desabilita Menu para impedir que não seja possível chamar outras telas
                            DesabilitarMenu()
                            Exit Try
                        End If
                    End If

                End If

                'Verifica se o credenciado está autorizado ou se é Beta
                InfoStatus("Validando Credenciado")

                'Verifica se o credenciando é cadastrado no Sistema
                If Not moSysCOM.ValidaCredenciado(objPRP.CodeName, gsVersaoPRP) Then Exit Try

                ' Verifica se há novas versões do PRP.
                InfoStatus("Verificando Novas Versões", True)
                If moSysCOM.BaixarVersao Then
                    Dim i As New CFunGen.CPaths
                    ' If the updater starts, the window is closed without the exit question and
                    ' the logon stops here. ExecGVPException spares the closed window the logoff
                    ' that its callers run after a failed logon.
                    If i.ExecutaGVP(objPRP.CodeName) Then
                        bPergunta = False
                        Me.Close()
                        Throw New ExecGVPException
                    End If
                End If

                'Verifica se tem que mostrar a tela de escolha do cadastro
                'Basicamente para verificar se pode acessar o back-up
                InfoStatus("Efetuando Logon do Sistema")

                objPRP.IniciaLogon()

                ' The wait cursor is set only on the messaging path. Finally restores it.
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

                'Ajusta Ambiente de acordo com o cliente
                InfoStatus("Ajustando Ambiente", True)
                AjustaAmbiente(moSysCOM.Cliente)
            Else
                objPRP.IniciaLogon()
                AjustaAmbiente("")

                'Mosta o titulo do form de acordo com as permissoes
                'do credenciado
                AtualizarStatusMdi(True)

            End If

AjustaOffLine:
            If Not moSysCOM.Logado Then
                'Caso tenha conseguido entrar num ambiente off-line temos que setar
                'Corretamente o ambiente para desligar os rastros gerados pelo uso
                'do sistema de mensageria
                If objPRP.IsOffline Then moSysCOM.SetaAmbienteOffLine(objPRP.AmbienteOffLine)
            End If

            AtualizarStatusMdi(False)

            InfoStatus("Inicializando Gerador de Relatórios", True)
            Me.InicializaObjRelatorios()

            InfoStatus("Inicializando Modulos Externos", True)
            goAutoMod.Carregar2(Nothing, Nothing, goRel, goAjuda, objPRP.Modulo, goInterface)
            goAutoMod.AppPossuiJanelaEnviaRecebe(True)

            InfoStatus("Carregando Tabelas do Dicionários de Dados")
            InicializaGDD()
            ' Called with no message, so the status label is cleared.
            AtualizarStatusBar(3)

            InfoStatus("Habilitando menus", True)
            ' When the operator is neither logged on nor offline, the menus stay as
            ' DesabilitarMenu left them, but the function still returns True.
            If moSysCOM.Logado Then
                HabilitarMenu()
            Else
                If objPRP.IsOffline Then
                    HabilitarMenuOffline()
                End If
            End If

            objPRP.FinalLogon()

            EfetuaLogon = True

        Catch ex As Exception

            Throw ex

        Finally

            Try

                'Inicializa informação do status bar
                bEfetuandoLogon = False
                ' Runs on success, on False and on an exception, so the progress bar and the wait
                ' cursor are always reset.
                AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Application.DoEvents()

            Catch ex2 As Exception
            End Try

        End Try
    End Function

End Class
