' Searches for a driver by one of four criteria tabs (process code, document, personal
' information, defence or appeal protocol) and shows the outcome in PrLista1. Localizar clears the
' previous result, checks the active tab with ValidaCampos, then searches either through the tab's
' user control or through CGpnGen.PesquisaCondutor. Several drivers are added to PrLista1 as rows,
' while a single driver replaces the list with a ucConsultaCondutor view and is checked for
' cassation, which makes lblAviso blink through Timer1. moCondutorSelecionado is the shared state:
' selection and single results set it, a new search clears it, a close without OK clears it, and
' CondutorSelecionado reads it. Typing personal criteria or choosing a document type locks the
' other criteria tabs.
Imports JalsaRia
Imports ZALVORO

Public Class frmPesquisaCondutor

    ''' <summary>
    ''' The values must match the order of the pages in tabCriterios, because ValidaCampos compares
    ''' SelectedIndex with them and Localizar and tabCriterios_SelectedIndexChanged branch on the
    ''' raw numbers 0 to 3.
    ''' </summary>
    Public Enum enumAbaPesquisa
        PROCESSO = 0
        DOCUMENTO = 1
        INFORMACOES_PESSOAIS = 2
        PROTOCOLO_DEFESA_RECURSO = 3
    End Enum

    ''' <summary>
    ''' Set by a row selection or by showing a single result. It is cleared at the start of each
    ''' Localizar and when the form closes without OK.
    ''' </summary>
    Private moCondutorSelecionado As GpnCondutorWS.condutorGpnED
    ''' <summary>
    ''' Passed on to frmConsultaCondutor when Detalhes is clicked.
    ''' </summary>
    Private mbModal As Boolean = False
    ''' <summary>
    ''' When True, showing a single driver also calls sSHOWProcessos for that driver.
    ''' </summary>
    Private mbExibirRelacao As Boolean = False
    ''' <summary>
    ''' Passed to ucConsultaCondutor with the single driver it shows.
    ''' </summary>
    Private mbConsulta As Boolean = False
    ''' <summary>
    ''' Built by Localizar from the active tab and passed to ucConsultaCondutor to describe the
    ''' criterion used.
    ''' </summary>
    Private msTextoFiltro As String = ""

    ''' <summary>
    ''' The flags are stored before ShowForm, so they are already set when the form's handlers run.
    ''' </summary>
    Public Sub CarregaForm(ByVal bModal As Boolean, ByVal bConsulta As Boolean)
        Try
            mbModal = bModal
            mbConsulta = bConsulta
            PrLista1.Dialogo = True
            goGeral.ShowForm(Me, bModal)
        Catch ex As Exception
            ' Rethrows with the same message and keeps the original as the inner exception, so the
            ' caller reports the error.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub New()
        ' Parameterless construction never opens the related processes for a single result.
        Me.New(False)
    End Sub

    Public Sub New(ByVal bExibirRelacao As Boolean)
        InitializeComponent()
        Try
            mbExibirRelacao = bExibirRelacao
            ' Detalhes takes its permission from PossuiPerm and stays disabled until a row is
            ' selected or a search returns rows.
            PrLista1.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "CONDUTOR", "C", Nothing)
            ucDocumento.Inicializa()
            ucInfoPessoais.Inicializa()
            Me.PrLista1.ItemMenu("btnDetalhes").Enabled = False
            Me.PrLista1.BarraCriteriosSSTab = Me.tabCriterios
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Localizar reports its own errors through TrataErro inside its own Try block.
    ''' </summary>
    Private Sub PrLista1_BotaoLocalizarEnvia() Handles PrLista1.BotaoLocalizarEnvia
        Try
            Localizar()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Select Case texto
                Case "btnDetalhes"
                    ' Casts the selected row to condutorGpnED, so the list rows are expected to
                    ' hold that type.
                    Dim frmConsultaCond As New frmConsultaCondutor(CType(PrLista1.ItemEDSelecionado, GpnCondutorWS.condutorGpnED))
                    Call frmConsultaCond.CarregaForm(mbModal)
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' FormClosed keeps the chosen driver only when DialogResult is OK.
    ''' </summary>
    Private Sub PrLista1_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles PrLista1.BotaoOKClick
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmPesquisaCondutor_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closed by Cancelar or the window's X, the search chooses no driver.
        If Me.DialogResult <> DialogResult.OK Then moCondutorSelecionado = Nothing
    End Sub

    ''' <summary>
    ''' Returns False after a warning when the active tab's criteria are incomplete. Process needs a
    ''' non-blank code. Document and personal information delegate to their controls. Protocol needs
    ''' a non-blank number at least 12 characters long, measured on the text as typed. Any other tab
    ''' index returns True.
    ''' </summary>
    Private Function ValidaCampos() As Boolean
        Try
            If tabCriterios.SelectedIndex = enumAbaPesquisa.PROCESSO Then ' Processo
                If cmbCodProcPen.Text.Trim().Equals(String.Empty) Then
                    goGeral.FunGen.Aviso("Código do Processo deve ser informado.", cmbCodProcPen)
                    Return False
                End If
            ElseIf tabCriterios.SelectedIndex = enumAbaPesquisa.DOCUMENTO Then ' Documento
                Return ucDocumento.ValidaCriterios()
            ElseIf tabCriterios.SelectedIndex = enumAbaPesquisa.INFORMACOES_PESSOAIS Then ' Infor. Pessoais
                Return ucInfoPessoais.ValidaCriterios()
            ElseIf tabCriterios.SelectedIndex = enumAbaPesquisa.PROTOCOLO_DEFESA_RECURSO Then ' Protocolo Defesa/Recurso
                If prTxtNumeroProtocolo.Text.Trim.Equals(String.Empty) Then
                    goGeral.FunGen.Aviso("Número do Protocolo deve ser informado.", prTxtNumeroProtocolo)
                    Return False
                ElseIf prTxtNumeroProtocolo.Text.Length < 12 Then
                    goGeral.FunGen.Aviso("Número do protocolo inválido.", Nothing)
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Empties the tab's criteria and then disables the tab, so that tab cannot be used while
    ''' another tab's criteria are in use.
    ''' </summary>
    Private Sub DesabilitaGbxDocumento()
        Try
            ucDocumento.Reseta()
            tabDocumento.Enabled = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub DesabilitaGbxProcesso()
        Try
            cmbCodProcPen.Text = String.Empty
            tabProcesso.Enabled = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub DesabilitaGbxInfPessoais()
        Try
            ucInfoPessoais.Reseta()
            tabInfPessoais.Enabled = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrLista1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista1.SelectionChanged
        Try
            ' Clearing the selection disables Detalhes but leaves the previous driver in
            ' moCondutorSelecionado, because only a non-null row overwrites it.
            Dim btnEnable As Boolean = (Not PrLista1.ItemEDSelecionado Is Nothing)
            If btnEnable Then
                moCondutorSelecionado = CType(PrLista1.ItemEDSelecionado, GpnCondutorWS.condutorGpnED)
            End If
            PrLista1.ItemMenu("btnDetalhes").Enabled = btnEnable
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the last driver selected or shown in detail, or Nothing once a new search has
    ''' started or the search was closed other than by OK.
    ''' </summary>
    Public Function CondutorSelecionado() As GpnCondutorWS.condutorGpnED
        Try
            Return moCondutorSelecionado
        Catch ex As Exception
            CFunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    Private Sub Localizar()
        Try
            Dim cpCondutor As New GpnCondutorWS.GpnCondutorRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnCondutor"))
            CGpnGen.gSubSetaDadosSessao(cpCondutor)
            CGpnGen.FechaCliente(cpCondutor)
            ' tipoConsultaSpecified marks tipoConsulta as sent. Only the process and protocol
            ' cases give tipoConsulta a value, because only they query through CriteriosED.
            Dim CriteriosED As New GpnCondutorWS.condutorGpnED() With {.tipoConsultaSpecified = True}
            ' These resets come before validation, so a failed validation leaves an empty list, no
            ' selection and no blinking warning.
            lblAviso.Text = ""
            Timer1.Stop()
            PrLista1.SubstituiLista(Nothing)
            PrLista1.LimpaLista()
            moCondutorSelecionado = Nothing
            If (ValidaCampos()) Then
                PrLista1.BotaoRodapeVisible = True
                PrLista1.BotaoImprimirVisible = True
                Dim lCodProcesso As Long
                Select Case tabCriterios.SelectedIndex
                    Case 0 ' Processo
                        CriteriosED.tipoConsulta = GpnCondutorWS.tipoPesquisaIndividuoEnum.COD_PROCESSO_PENALIDADE
                        ' Removes slashes and hyphens before converting, so "123/45-6" becomes
                        ' 123456. Text that is still not numeric throws, and the Catch below
                        ' reports it.
                        CriteriosED.codProcessoPenalidade = CLng(cmbCodProcPen.Text.Replace("/", "").Replace("-", ""))
                        CriteriosED.codProcessoPenalidadeSpecified = True
                        ' lCodProcesso holds the process code here and the protocol number in case
                        ' 3. It stays 0 on the other tabs.
                        lCodProcesso = CriteriosED.codProcessoPenalidade
                        msTextoFiltro = "Nº Processo: " & CStr(CriteriosED.codProcessoPenalidade)
                    Case 1 ' Documento
                        msTextoFiltro = ucDocumento.TextoFiltro
                    Case 2  ' Infor. Pessoais
                        msTextoFiltro = ucInfoPessoais.TextoFiltro
                    Case 3 ' Protocolo Defesa/Recurso
                        CriteriosED.tipoConsulta = GpnCondutorWS.tipoPesquisaIndividuoEnum.PROTOCOLO_DEFESA_RECURSO
                        ' The number was validated only for length, so non-digit text makes CLng
                        ' throw, and the Catch below handles it.
                        CriteriosED.nroProtocoloGpd = CLng(prTxtNumeroProtocolo.Text.Trim)
                        CriteriosED.nroProtocoloGpdSpecified = True
                        msTextoFiltro = "Nº Protocolo: " & prTxtNumeroProtocolo.Text.Trim
                        lCodProcesso = CriteriosED.nroProtocoloGpd
                End Select
                ' Personal information and document searches run inside their user controls. Only
                ' process and protocol use CGpnGen.PesquisaCondutor, with the address and CNH
                ' status lookups switched on.
                If tabCriterios.SelectedIndex = enumAbaPesquisa.INFORMACOES_PESSOAIS Then ' Infor. Pessoais 
                    Me.Cursor = Cursors.WaitCursor
                    If ucInfoPessoais.LocalizaCondutor Then
                        ' nroProtocoloGpdSpecified is still False here, since only the protocol
                        ' case sets it.
                        AtualizaListaCondutor(ucInfoPessoais.ListaCondutorED, lCodProcesso, CriteriosED.nroProtocoloGpdSpecified)
                    End If
                    Me.Cursor = Cursors.Default
                ElseIf tabCriterios.SelectedIndex = enumAbaPesquisa.DOCUMENTO Then 'Documento
                    Me.Cursor = Cursors.WaitCursor
                    If ucDocumento.LocalizaCondutor Then
                        ' The biometric registration document type yields a list of drivers, while
                        ' every other document type yields a single driver.
                        If ucDocumento.TipoDocumento.Equals(ZALVORO.Enums.enTipoDocumento.CADASTRAMENTO_DE_BIOMETRIA) Then
                            AtualizaListaCondutor(ucDocumento.ListaCondutorED, lCodProcesso, CriteriosED.nroProtocoloGpdSpecified)
                        Else
                            AtualizaListaCondutor(ucDocumento.CondutorED, lCodProcesso, CriteriosED.nroProtocoloGpdSpecified)
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                Else
                    Me.Cursor = Cursors.WaitCursor
                    CriteriosED.consultaEndereco = True
                    CriteriosED.consultaSituacaoCNH = True
                    CriteriosED = CGpnGen.PesquisaCondutor(CriteriosED, True)
                    ' A Nothing result means no driver was found, so the list stays empty and
                    ' Detalhes stays disabled.
                    If (Not CriteriosED Is Nothing) Then
                        AtualizaListaCondutor(CriteriosED, lCodProcesso, tabCriterios.SelectedIndex.Equals(enumAbaPesquisa.PROTOCOLO_DEFESA_RECURSO))
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Somente habilita o menu Detalhes se houver registros na lista
                PrLista1.ItemMenu("btnDetalhes").Enabled = PrLista1.DgvListaNroRegistros <> 0
            End If
        Catch ex As Exception
            ' The cursor was set to WaitCursor before the search, so it is restored here when
            ' anything throws.
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    'Adiciona ou atualiza lista na pesquisa via documento.
    Private Sub AtualizaListaCondutor(ByVal ListaCondutoresED() As GpnCondutorWS.condutorGpnED, ByVal CodProcesso As Long, ByVal ProtocoloGPD As Boolean)
        Try
            ' A single-element list goes to the single-driver overload, so it is shown in detail
            ' rather than as a row. Any other length, including zero, is added as rows and the
            ' columns are resized. A Nothing array throws on Length and is reported through
            ' TrataErro.
            If (ListaCondutoresED.Length = 1) Then
                AtualizaListaCondutor(ListaCondutoresED(0), CodProcesso, ProtocoloGPD)
            Else
                PrLista1.AddElemento(ListaCondutoresED, True)
                PrLista1.AjustaColunas()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    'Atualiza lista
    Private Sub AtualizaListaCondutor(ByVal CondutorED As GpnCondutorWS.condutorGpnED, ByVal CodProcesso As Long, ByVal ProtocoloGPD As Boolean)
        Try
            ' The single result becomes the selection without any row being clicked, so
            ' CondutorSelecionado returns it after OK.
            moCondutorSelecionado = CondutorED
            ' Process and protocol searches also pass the code or protocol number and the protocol
            ' flag to the view. The other tabs use the shorter constructor.
            If tabCriterios.SelectedIndex = enumAbaPesquisa.PROCESSO Or tabCriterios.SelectedIndex = enumAbaPesquisa.PROTOCOLO_DEFESA_RECURSO Then ' 0 => Processo | 3 => Protocolo
                PrLista1.SubstituiLista(New ucConsultaCondutor(False, moCondutorSelecionado, CodProcesso, ProtocoloGPD, mbConsulta, msTextoFiltro))
            Else
                PrLista1.SubstituiLista(New ucConsultaCondutor(False, moCondutorSelecionado, mbConsulta, msTextoFiltro))
            End If
            ' The cassation check runs for each single driver shown and may start the blinking
            ' warning.
            VerificaProcCassacaoCond(CInt(moCondutorSelecionado.codIndiv))
            ' The footer and print buttons are hidden for the detail view. The next successful
            ' validation in Localizar shows them again.
            PrLista1.BotaoRodapeVisible = False
            PrLista1.BotaoImprimirVisible = False
            If mbExibirRelacao Then
                CType(goGeral, Geral).sSHOWProcessos(moCondutorSelecionado, CodProcesso, True, False, ProtocoloGPD, False)
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub LimpaLista()
        Try
            PrLista1.LimpaLista()
            PrLista1.LimpaCriterios()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Switching tabs discards the current result and criteria, then moves focus to the new tab's
    ''' first input.
    ''' </summary>
    Private Sub tabCriterios_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabCriterios.SelectedIndexChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            PrLista1.LimpaLista()
            PrLista1.LimpaCriterios()
            Select Case tabCriterios.SelectedIndex
                Case 0 ' Processo
                    cmbCodProcPen.Focus()

                Case 1 ' Documento
                    ucDocumento.SetaFoco()

                Case 2 ' Infor. Pessoais
                    ucInfoPessoais.SetaFoco()

                Case 3 ' Protocolo Defesa/Recurso
                    prTxtNumeroProtocolo.Focus()
            End Select
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub frmPesquisaCondutor_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' Each activation moves focus to the process code field, whichever tab is selected.
            cmbCodProcPen.Focus()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks for a cassation impediment first. Only when there is none does it list the
    ''' individual's cassation processes, and a non-empty list sets a second message. Either finding
    ''' starts Timer1. The Finally block closes both clients. The penalty client is still Nothing
    ''' when the first check is positive.
    ''' </summary>
    Private Sub VerificaProcCassacaoCond(ByVal iCodIndiv As Integer)
        Dim cpImpedimentoGidHab As GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImplClient = Nothing
        Dim cpProcessoPenalidade As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = Nothing
        Try
            cpImpedimentoGidHab = New GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnImpedimentoGidHab"))
            CGpnGen.gSubSetaDadosSessao(cpImpedimentoGidHab)

            Dim oImpedimentoED As New GpnImpedimentoGidHabWS.impedimentoGidHabED
            oImpedimentoED.codIndiv = iCodIndiv
            oImpedimentoED.codIndivSpecified = True
            If cpImpedimentoGidHab.verificaImpedimentoCassacao(oImpedimentoED) Then
                lblAviso.Text = "Importante: Condutor cassado."
                Timer1.Start()
            Else
                cpProcessoPenalidade = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                CGpnGen.gSubSetaDadosSessao(cpProcessoPenalidade)

                Dim oProcessoPenalidadeED As New GpnProcessoPenalidadeWS.processoPenalidadeED
                oProcessoPenalidadeED.codIndivKgid251 = iCodIndiv
                oProcessoPenalidadeED.codIndivKgid251Specified = True
                Dim aProcessoPenalidadeED() As GpnProcessoPenalidadeWS.processoPenalidadeED = cpProcessoPenalidade.listaProcessosCassacaoIndividuo(oProcessoPenalidadeED)
                If Not aProcessoPenalidadeED Is Nothing Then
                    If aProcessoPenalidadeED.Length > 0 Then
                        lblAviso.Text = "Importante: Condutor possui processo de cassação instaurado."
                        Timer1.Start()
                    End If
                End If
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(cpProcessoPenalidade)
            CGpnGen.FechaCliente(cpImpedimentoGidHab)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Alternates the warning between red and black on each tick while it has text.
            ' Localizar clears the text and stops the timer.
            If lblAviso.Text <> "" Then
                If lblAviso.ForeColor = Color.Red Then
                    lblAviso.ForeColor = Color.Black
                Else
                    lblAviso.ForeColor = Color.Red
                End If
                lblAviso.Refresh()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the result. A selected document type locks the personal information and process tabs
    ''' after emptying them, and an unselected one re-enables the document, process and personal
    ''' information tabs.
    ''' </summary>
    Private Sub UcPesquisarIndividuoDocumento_TipoDocumentoChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucDocumento.TipoDocumentoChanged
        Try
            PrLista1.SubstituiLista(Nothing)
            PrLista1.LimpaLista()
            If ucDocumento.Selected Then ' Documento selecionado
                cmbCodProcPen.UsarHistorico = True
                Call DesabilitaGbxInfPessoais()
                Call DesabilitaGbxProcesso()
            Else
                cmbCodProcPen.UsarHistorico = True
                tabDocumento.Enabled = True
                tabProcesso.Enabled = True
                tabInfPessoais.Enabled = True
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ucInfoPessoais_DthNascimentoChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucInfoPessoais.DthNascimentoChanged
        ' The five personal information handlers follow one rule. While any personal criterion is
        ' filled, the document and process tabs are emptied and disabled, and once none is filled,
        ' both tabs are enabled again. The protocol tab is not touched.
        If (Not ucInfoPessoais.PossuiCriterio) Then
            tabDocumento.Enabled = True
            tabProcesso.Enabled = True
        Else
            Call DesabilitaGbxDocumento()
            Call DesabilitaGbxProcesso()
        End If
    End Sub

    Private Sub ucInfoPessoais_NomeCondutorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucInfoPessoais.NomeCondutorChanged
        If (Not ucInfoPessoais.PossuiCriterio) Then
            tabDocumento.Enabled = True
            tabProcesso.Enabled = True
        Else
            Call DesabilitaGbxDocumento()
            Call DesabilitaGbxProcesso()
        End If
    End Sub

    Private Sub ucInfoPessoais_NomeMaeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucInfoPessoais.NomeMaeChanged
        If (Not ucInfoPessoais.PossuiCriterio) Then
            tabDocumento.Enabled = True
            tabProcesso.Enabled = True
        Else
            Call DesabilitaGbxDocumento()
            Call DesabilitaGbxProcesso()
        End If
    End Sub

    Private Sub ucInfoPessoais_NomePaiChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucInfoPessoais.NomePaiChanged
        If (Not ucInfoPessoais.PossuiCriterio) Then
            tabDocumento.Enabled = True
            tabProcesso.Enabled = True
        Else
            Call DesabilitaGbxDocumento()
            Call DesabilitaGbxProcesso()
        End If
    End Sub

    Private Sub ucInfoPessoais_SexoChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucInfoPessoais.SexoChanged
        If (Not ucInfoPessoais.PossuiCriterio) Then
            tabDocumento.Enabled = True
            tabProcesso.Enabled = True
        Else
            Call DesabilitaGbxDocumento()
            Call DesabilitaGbxProcesso()
        End If
    End Sub
End Class
