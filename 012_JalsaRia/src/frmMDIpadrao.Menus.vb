' Main MDI form logic behind the menu: logon and logoff, application shutdown, window management,
' and routing menu clicks to internal handlers or external modules. ItemMenuClick is the single
' click entry point; it picks a handler by the sender's Name and raises ItemMenuClicado for names
' it does not know. EfetuaLogoff, FechaJanelas and Encerrar share the global objects objPRP,
' moSysCOM, goInterface and goAutoMod, and Encerrar releases them at shutdown. The members at the
' end forward each call to moMDIvb6 when it is set and otherwise use this form's own objects.
' Option Strict Off allows the late-bound calls on sender and on CreateObject results.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports ObveTra
Imports EvraRia
Partial Public Class frmMDIpadrao
    Inherits System.Windows.Forms.Form
#Region "Metodos obrigatorios 7"
    ''' <summary>
    ''' Resets the session: leaves the security module, runs objPRP's final logoff, clears the
    ''' status bar, closes every child window and disables the menu, showing a wait cursor the whole
    ''' time.
    ''' </summary>
    Protected Overridable Sub EfetuaLogoff()
        ' Any error is reported through goFunGen and then jumps to Err_Exit, so the default cursor
        ' is always restored.
        On Error GoTo Err_Renamed
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()
        With objPRP
            ' moSysCOM is only asked to log off when UsarMTM is on and an operator is logged in;
            ' FinalLogoff below runs in every case.
            If .UsarMTM Then
                If moSysCOM.Logado Then
                    moSysCOM.EfetuaLogoff()
                End If
            End If
            .FinalLogoff()
        End With
        ' Passing 0, an empty string and -1 clears the status bar text left from the previous
        ' session.
        AtualizarStatusBar(0, "", -1)

        Application.DoEvents()
        ' Windows are closed before the menu is disabled, so no open child is left without its
        ' menu commands.
        FechaJanelas()
        DesabilitarMenu()
Err_Exit:
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Application.DoEvents()
        Exit Sub
Err_Renamed:
        goFunGen.TrataErro(Me.Name & " - EfetuaLogoff", Err)
        Resume Err_Exit
    End Sub

    ''' <summary>
    ''' goInterface closes the windows it manages first; any MDI children still open are then closed
    ''' directly.
    ''' </summary>
    Private Sub FechaJanelas()
        'FUNCAO.....: FechaJanelas
        '               Fecha todas as janelas abertas nessa IST
        '
        'PARAMETROS.: -
        '
        'RETORNA....: -
        Try
            If Not goInterface Is Nothing Then
                goInterface.FecharJanelas()
            End If
            'Fecha toda as janelas abertas nessa IST
            Dim frm As Form
            ' MdiChildren returns an array, so closing forms inside the loop does not change the
            ' collection being looped over.
            For Each frm In Me.MdiChildren
                frm.Close()
            Next

        Catch
            goFunGen.TrataErro("mdiGER.FechaJanelas", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the application may close and, in that case, also tears down the global
    ''' objects. With bMSG False no question is asked and shutdown goes ahead at once.
    ''' </summary>
    Private Function Encerrar(Optional ByRef bMSG As Boolean = True) As Boolean
        'FUNCAO....: Encerrar
        '               Tratamento de encerramento do aplicativo
        '               baseado nas do VB6
        '
        'PARAMETROS: -
        '
        'RETORNA...: Boolean = True/False
        On Error GoTo Err_Renamed
        Dim iResp As Short
        If bMSG Then
            If objPRP.UsarMTM Then
                'Desconecta do módulo de segurança ...
                If moSysCOM.Logado Then
                    ' Asked only while an operator is logged in. Yes logs off and closes, No
                    ' closes without logging off, and any other answer cancels the shutdown.
                    iResp = MsgBox("Este aplicativo será encerrado." & vbNewLine & "Deseja efetuar Logoff de " & Trim(moSysCOM.NomeOperador) & "?", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question)
                    If iResp = MsgBoxResult.Yes Then
                        EfetuaLogoff()
                        Encerrar = True
                    ElseIf iResp = MsgBoxResult.No Then
                        Encerrar = True
                    Else
                        Encerrar = False
                    End If
                Else
                    iResp = MsgBox("Deseja encerrar este aplicativo?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                    If iResp = MsgBoxResult.Yes Then
                        Encerrar = True
                    Else
                        Encerrar = False
                    End If
                End If
            Else
                iResp = MsgBox("Deseja encerrar este aplicativo?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If iResp = MsgBoxResult.Yes Then
                    Encerrar = True
                Else
                    Encerrar = False
                End If
            End If
        Else
            Encerrar = True
        End If

        ' Teardown order: stop the timer, close the windows, finish the application, then release
        ' the helper objects.
        If Encerrar = True Then
            ' Errors in these first three steps are ignored, so a window that fails to close
            ' cannot block the shutdown.
            On Error Resume Next
            Timer1.Enabled = False  'liberado em 12/2002
            FechaJanelas()
            Application.DoEvents()
            objPRP.FinalizaAplicacao()
            ' From here on errors go to Err_Renamed again. goFunGen is released last, so the
            ' handler can still use it to report a failure in the earlier releases.
            On Error GoTo Err_Renamed
            goAjuda = Nothing
            goRel = Nothing
            If Not goAutoMod Is Nothing Then 'DoBra 10
                goAutoMod.Descarregar()
                goAutoMod = Nothing
            End If
            If Not moSysCOM Is Nothing Then
                moSysCOM.Finaliza()
                moSysCOM = Nothing
            End If
            If Not goInterface Is Nothing Then
                goInterface.FinalizaClasse()
                goInterface = Nothing
            End If
            moInterfaceNET = Nothing
            goFunGen = Nothing
            Encerrar = True
        Else
            Encerrar = False
        End If
        Exit Function
Err_Renamed:
        ' An error during shutdown still returns True, so the form closes after the error has been
        ' reported.
        Encerrar = True
        goFunGen.TrataErro(Me.Text & ".Encerrar", Err)
    End Function


    ''' <summary>
    ''' Clears the status text and restores the normal cursor before an action that opens its own
    ''' dialog.
    ''' </summary>
    Private Sub AjustaNormal()
        InfoStatus("", False)
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Application.DoEvents()
    End Sub

    Private Sub CarregaConsultaTabelasDominioGDD()
        Try
            goInterface.CarregaConsultaTabelaDominios(True, goAutoMod)
        Catch
            goFunGen.TrataErro(Me.Name & ".CarregaConsultaTabelasDominioGDD", Err)
        End Try
    End Sub


    'DoBra - menus do Gdd2000
    Private Sub ItemMenuEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Keeps the toolbar button that shares the menu item's name in step with the item's
        ' Enabled state. If no button has that name, the exception is ignored.
        Try
            tlbGID.Items(sender.name.ToString()).Enabled = CBool(sender.Enabled)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Shared Click handler for the menu. It shows "Executando &lt;text&gt;..." in the progress
    ''' area, runs the command chosen by the sender's Name, then hides the progress area again.
    ''' </summary>
    Protected Sub ItemMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'DoBra 10 (Modulos Externos tbém)
        Dim bCancelar As Boolean
        Dim sMSG As String
        Try
            bCancelar = False
            If Not goMDI Is Nothing Then
                ' The ellipsis is added only when the caption lacks one: "Sobre" becomes
                ' "Executando Sobre...", while "Logon..." stays "Executando Logon...".
                goMDI.MsgEnviaRecebe("Executando " & sender.Text & IIf(sender.Text.Contains("..."), "", "..."))
                Application.DoEvents()
            End If

            Select Case sender.Name.ToString
                Case "mnuLogonToolStripMenuItem"
                    LogonToolStripMenuItem_Click()
                Case "mnuBloquearSecaoToolStripMenuItem"
                    BloquearSecaoToolStripMenuItem_Click()
                Case "mnuTrocarSenhaToolStripMenuItem"
                    TrocarSenhaToolStripMenuItem_Click()
                Case "mnuModulosExternosToolStripMenuItem"
                    ModulosExternosToolStripMenuItem_Click()
                Case "mnuBancosDeDadosToolStripMenuItem"
                    BancosDeDadosToolStripMenuItem_Click()
                Case "mnuAtualizacaoDeTabelasToolStripMenuItem"
                    AtualizacaoDeTabelasToolStripMenuItem_Click()
                Case "mnuExitToolStripMenuItem"
                    ExitToolStripMenuItem_Click()
                Case "mnuToolBarToolStripMenuItem"
                    ' The check state is read after the click has toggled it, so the toolbar's
                    ' visibility follows the menu tick.
                    tlbGID.Visible = mnuToolBarToolStripMenuItem.Checked
                Case "mnuStatusBarToolStripMenuItem"
                    statusGID.Visible = mnuStatusBarToolStripMenuItem.Checked
                Case "mnuBtnLateraisPrListToolStripMenuItem"
                    goInterface.ForcarBotoesItensMenu = mnuBtnLateraisPrListToolStripMenuItem.Checked
                    ' The setting applies to goInterface at once. It is written into the
                    ' preferences only if they could be loaded, and SalvaPreferencias is called
                    ' either way.
                    If objPref().CarregaPreferencias Then objPref().Configuracoes.ForcarBotoesPrList = mnuBtnLateraisPrListToolStripMenuItem.Checked
                    objPref().SalvaPreferencias()
                Case "mnuBtnEsconderCriteriosListaAoLocalizar"
                    ' A ticked item means the criteria panel hides on search, so goInterface's "do
                    ' not auto-hide" flag is set to the opposite of the tick.
                    goInterface.NaoAutoOcultarPainelCriterios = Not mnuBtnEsconderCriteriosListaAoLocalizar.Checked
                    If objPref().CarregaPreferencias Then objPref().Configuracoes.EsconderPainelCriteriosAoLocalizar = mnuBtnEsconderCriteriosListaAoLocalizar.Checked
                    objPref().SalvaPreferencias()
                Case "mnuCascadeToolStripMenuItem"
                    LayoutMdi(MdiLayout.Cascade)
                Case "mnuTileVerticleToolStripMenuItem"
                    LayoutMdi(MdiLayout.TileVertical)
                Case "mnuTileHorizontalToolStripMenuItem"
                    LayoutMdi(MdiLayout.TileHorizontal)
                Case "mnuArrangeIconsToolStripMenuItem"
                    LayoutMdi(MdiLayout.Cascade)
                Case "mnuCloseAllToolStripMenuItem"
                    CloseAllToolStripMenuItem_Click()
                Case "mnuAboutToolStripMenuItem"
                    AboutToolStripMenuItem_Click()
                Case "mnuContentsToolStripMenuItem"
                    ContentsToolStripMenuItem_Click()
                Case "mnuMensagensRecebidasToolStripMenuItem"
                    goInterface.CarregaListaMensagensRecebidas()
                Case Else
                    'DoBra 10
                    sMSG = sender.Name.ToString
                    RaiseEvent ItemMenuClicado(sMSG, bCancelar)
                    If Not bCancelar And sMSG <> "" Then
                        goAutoMod.ClickMenu(sMSG)
                    End If
            End Select
            ' Runs only when no exception was thrown in the steps above.
            If Not goMDI Is Nothing Then goMDI.FecharEnviaRecebe()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub


#Region "Trata logon/logoff no eventb6_Enter"
    'Place holder Bit 18.10.2004
    Private Sub LogonToolStripMenuItem_Click()
        ' Works as a toggle: logs off when someone is logged in, otherwise tries to log on from
        ' the menu.
        Try
            AjustaNormal()
            If moSysCOM.Logado Then
                EfetuaLogoff()
            Else
                ' A failed logon still calls EfetuaLogoff, which leaves the menu and windows in
                ' the logged-off state.
                If Not DoEfetuaLogon(OrigemChamadaLogon.Menu) Then
                    EfetuaLogoff()
                End If
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region
#Region "Bloquear Sessao/ Troca de Senha"
    ''' <summary>
    ''' The default cursor is set first, because moSysCOM opens its own modal screen.
    ''' </summary>
    Private Sub BloquearSecaoToolStripMenuItem_Click()
        System.Windows.Forms.Cursor.Current = Cursors.Default
        moSysCOM.BloquearSistema()
    End Sub

    Private Sub TrocarSenhaToolStripMenuItem_Click()
        System.Windows.Forms.Cursor.Current = Cursors.Default
        moSysCOM.TrocaSenha()
    End Sub
#End Region


#Region "Modulos Externos e Bancos de dados"
    ''' <summary>
    ''' Reloads the external module registry and then rebuilds the menu to suit the current logon
    ''' state.
    ''' </summary>
    Private Sub ModulosExternosToolStripMenuItem_Click()
        System.Windows.Forms.Cursor.Current = Cursors.Default

        Try
            ' True is passed when either the Teltalix or the Calmetec session is logged on.
            If moSysCOM.TeltalixLogado Or moSysCOM.CalmetecLogado Then
                goInterface.CarregaRegistroAutomodulos(goAutoMod, True)
            Else
                goInterface.CarregaRegistroAutomodulos(goAutoMod, False)
            End If


            ' A logged-in session reloads the database layer before the full menu is enabled;
            ' otherwise only the offline menu is enabled.
            System.Windows.Forms.Cursor.Current = Cursors.Default
            If moSysCOM.Logado Then
                InicializaGDD()
                HabilitarMenu()
            Else
                HabilitarMenuOffline()
            End If
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Catch
            goFunGen.TrataErro(Me.Name & ".ModulosExternosToolStripMenuItem_Click", Err)
        End Try

    End Sub

    ''' <summary>
    ''' After database maintenance, offers to log off, because open databases may have been closed
    ''' during the changes.
    ''' </summary>
    Private Sub BancosDeDadosToolStripMenuItem_Click()
        Try
            ' The prompt appears only when CarregaManutencaoMDB returns True, UsarMTM is on and an
            ' operator is logged in.
            If goInterface.CarregaManutencaoMDB(objTrataBD) Then
                'DoBra 10
                If objPRP.UsarMTM Then
                    If objSysCOM.Logado Then
                        If MsgBox("Algum Banco de Dados pode ter sido fechado" & vbNewLine & "durante suas alterações." & vbNewLine & "É aconselhável que seja feito um procedimento de" & vbNewLine & "Logon novamente." & vbNewLine & vbNewLine & "Deseja efetuar Logoff agora?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "AVISO") = MsgBoxResult.Yes Then
                            EfetuaLogoff()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Demais menus (Atualizacao de Tabelas...)"
    Private Sub AtualizacaoDeTabelasToolStripMenuItem_Click()
        ' Does nothing unless gbTabelasGDD is set.
        If gbTabelasGDD Then
            Try
                goInterface.CarregaJanelaAtualizacaoTabelas(True, goAutoMod)
            Catch
                goFunGen.TrataErro(Me.Name & ".CarregaAtualizaTabelasGDD", Err)
            End Try
        End If
    End Sub

    'Menu Exit
    Private Sub ExitToolStripMenuItem_Click()
        ' Exit sets bPergunta to True before Close, while DescarregaForm sets it to False. The
        ' closing code can therefore tell a menu exit from a programmatic unload.
        bPergunta = True 'DoBra 4.1
        Close()
    End Sub

    'Window Close All
    Private Sub CloseAllToolStripMenuItem_Click()
        Dim frm As Form
        For Each frm In Me.MdiChildren
            frm.Close()
        Next
    End Sub

    '  'Help About
    Private Sub AboutToolStripMenuItem_Click()
        ' A dialog shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        Dim frm As New frmSobre(Me)
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    '  'Help topics
    Private Sub ContentsToolStripMenuItem_Click()
        Try
            ' The help of the active window, or the application's when no window is open.
            objAjuda.TrataAjuda(If(Me.ActiveMdiChild Is Nothing, objPRP.Title, Me.ActiveMdiChild.Text))
        Catch
            goFunGen.TrataErro("gsubTopicosAjuda", Err)
        End Try
    End Sub

#End Region

#End Region
#Region "Preferências"
    Private Sub PreferenciasToolStripMenuItem_Click()
    End Sub
#End Region

#Region "Customizacoes (VB6)"
    ''' <summary>
    ''' Each member from here on uses moMDIvb6 when it is set and otherwise falls back to this
    ''' form's own objects. Exceptions are rethrown with the same message and the original as the
    ''' inner exception.
    ''' </summary>
    Public Function AutoShowChildren() As Boolean
        Try
            If moMDIvb6 Is Nothing Then
                Return False
            End If
            Return moMDIvb6.AutoShowChildren
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Without moMDIvb6 this returns the form's own window handle as a 32-bit integer.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property hWnd() As Integer
        'Encontrado erro ao acessar as janelas do sistema: não era encontrada Instance handle of the program. 
        'Sempre retornava null.
        'Solução implementada para que o programa retornasse a Instance handle. 
        Get
            Try
                If moMDIvb6 Is Nothing Then
                    Return Me.Handle.ToInt32
                End If
                Return moMDIvb6.hWnd()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The fallback is the global help object goAjuda, which Encerrar sets to Nothing at shutdown.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property objAjuda() As CAjuda
        Get
            Try
                If moMDIvb6 Is Nothing Then
                    Return goAjuda
                End If
                Return moMDIvb6.objAjuda
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> Public ReadOnly Property objRelatorios() As CRelatorios
        Get
            Try
                If moMDIvb6 Is Nothing Then
                    Return goRel
                End If
                Return moMDIvb6.objRelatorios
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The fallback is the database handler held by goInterface;
    ''' BancosDeDadosToolStripMenuItem_Click passes this value into the maintenance screen.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property objTrataBD() As GDDtrataBD
        Get
            Try
                If moMDIvb6 Is Nothing Then
                    Return goInterface.pTrataBD
                End If
                Return moMDIvb6.objTrataBD 'deve ser objTrataBD
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reads the state from objSysCOM and ignores moMDIvb6.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property Logado() As Boolean
        Get
            Return objSysCOM.Logado
        End Get
    End Property

    ''' <summary>
    ''' Hosts a form: a late-bound ObveTra.ClsForms object is created from its ProgID, the form is
    ''' added to it, and both are handed to a new frmMDIchildContainer together with this MDI form.
    ''' </summary>
    Public Sub CarregaJanela(ByVal form As Object)
        Dim objChild As frmMDIchildContainer
        Dim objForm As Object
        Try
            objForm = CreateObject("ObveTra.ClsForms")
            objForm.AdicionaForm(form)
            objChild = New frmMDIchildContainer
            objChild.AssociaForm(form, objForm, Me)
            Me.Refresh()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards to objSysCOM without checking whether anyone is logged in.
    ''' </summary>
    Public Sub CancelaTransacao()
        Try
            objSysCOM.CancelaTransacao()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Without moMDIvb6 it closes this form with bPergunta False, which marks the close as
    ''' programmatic.
    ''' </summary>
    Public Sub DescarregaForm()
        Try
            If moMDIvb6 Is Nothing Then
                bPergunta = False
                Me.Close()
            Else
                moMDIvb6.DescarregaForm()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Without moMDIvb6 the message is shown with the animated progress bar. The value 0 is passed
    ''' because no percentage applies.
    ''' </summary>
    Public Sub MsgEnviaRecebe(ByVal sMensagem As String)
        Try
            If moMDIvb6 Is Nothing Then
                AtivaProgressBar(enMostrarProgressBar.MostrarAnimacao, sMensagem, 0)
            Else
                moMDIvb6.MsgEnviaRecebe(sMensagem)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub AbrirEnviaRecebe()
        Try
            If moMDIvb6 Is Nothing Then
                AtivaProgressBar(enMostrarProgressBar.MostrarAnimacao, "", 0)
            Else
                moMDIvb6.AbrirEnviaRecebe()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' The flag chooses between hiding the progress bar immediately and the normal hide mode of
    ''' AtivaProgressBar.
    ''' </summary>
    Public Sub FecharEnviaRecebe(Optional ByVal bFechaImediatamente As Boolean = False)
        Try
            If moMDIvb6 Is Nothing Then
                If bFechaImediatamente Then
                    AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente, "", 0)
                Else
                    AtivaProgressBar(enMostrarProgressBar.Esconder, "", 0)
                End If
            Else
                moMDIvb6.FecharEnviaRecebe(bFechaImediatamente)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub GravaConfiguracao(ByVal sSecao As String, ByVal sChave As String, ByVal sValor As String)
        Try
            If moMDIvb6 Is Nothing Then
            Else
                moMDIvb6.GravaConfiguracao(sSecao, sChave, sValor)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region


End Class
