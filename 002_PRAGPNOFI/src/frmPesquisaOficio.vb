' Searches ofícios and manages the results grid. PreencheEdPesquisa turns the filter controls into
' an oficioED, and Localizar sends it to the GpnOficio service's localizar in pages of 50, filling
' prPesqOficio and adding the organ, driver and RG/UF columns. Grid menu clicks open frmOficio to
' create or edit, fetch the stored PDF, cancel through the service and rename the local PDF, or
' send by frmEmail. Paging state is held in miContinuacao: a new search resets it and the footer
' button appends the next page. Each web-service call builds its own client, sets session data on
' it and closes it in Finally.
Imports JalsaRia
Imports ZALVORO
Imports ZALVORO.GpnOficioWS
Imports ZALVORO.GpnDocumentoArmazenadoWS
Imports ZALVORO.GpnCondutorWS
Public Class frmPesquisaOficio

    ''' <summary>
    ''' Page size sent as quantidade. It is also the threshold that decides whether the footer
    ''' "more" button stays enabled.
    ''' </summary>
    Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page to request. Localizar(False) resets it to 0, and it grows by
    ''' miQtdReg after each non-empty page.
    ''' </summary>
    Dim miContinuacao As Integer = 0


#Region "EVENTOS FORM"

    Public Sub New()
        MyBase.New()

        'As chamadas ao Designer são necessárias para um correto funcionamento no Windows Forms.
        InitializeComponent()

        Try
            '--- habilita itens menu
            prPesqOficio.ItemMenu("btnNovo").TemPermissao = CGpnGen.EquipeGPN() Or goGeral.PossuiPerm("GPN", "OFICIO", "I", Nothing)
            prPesqOficio.ItemMenu("btnEditar").TemPermissao = CGpnGen.EquipeGPN() Or goGeral.PossuiPerm("GPN", "OFICIO", "A", Nothing)
            prPesqOficio.ItemMenu("btnVisualizar").TemPermissao = CGpnGen.EquipeGPN() Or goGeral.PossuiPerm("GPN", "OFICIO", "VIS", Nothing)
            prPesqOficio.ItemMenu("btnCancelar").TemPermissao = CGpnGen.EquipeGPN() Or goGeral.PossuiPerm("GPN", "OFICIO", "CAN", Nothing)
            prPesqOficio.ItemMenu("btnEnviarEmail").TemPermissao = CGpnGen.EquipeGPN() Or goGeral.PossuiPerm("GPN", "OFICIO", "ENV", Nothing)

            'SETA O TRATABD QUE ESTÁ NO GERAL.VB
            prPesqOficio.SetTrataBD(goGeral.TrataBD)

            'MONTA COMBOS CONFORME O TIPO DO EVENTO
            CGpnGen.goMontaCombo.MontaComboTipoOrgao(prTipoOrgao, 0, True)

            Geral.MontaComboTipoDocumento(PrTipoOficio, True, True)

        Catch excErro As Exception
            TrataErro(excErro)
        End Try
    End Sub


    Private Sub prPesqOficio_HabilitaItensMenuLista() Handles prPesqOficio.HabilitaItensMenuLista
        Dim bTemItens As Boolean
        ' Stays 0 when nothing is selected, so Editar and Cancelar are disabled. Example:
        ' situation 1 enables every button, situation 2 disables Editar and Cancelar, and
        ' situation 3 leaves only Novo and Visualizar.
        Dim miSituacao As Integer

        Try
            '--  Apura se possui ítens na lista
            bTemItens = prPesqOficio.DgvListaNroRegistros > 0
            If prPesqOficio.ItemEDSelecionado IsNot Nothing Then
                miSituacao = prPesqOficio.ItemEDSelecionado.codGddSituacOfi
            End If

            '--- habilita itens menu
            prPesqOficio.ItemMenu("btnNovo").Enabled = True
            prPesqOficio.ItemMenu("btnEditar").Enabled = bTemItens And (miSituacao = 1)
            prPesqOficio.ItemMenu("btnVisualizar").Enabled = bTemItens
            prPesqOficio.ItemMenu("btnCancelar").Enabled = bTemItens And (miSituacao = 1)
            prPesqOficio.ItemMenu("btnEnviarEmail").Enabled = bTemItens And (miSituacao <> 3)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' texto carries the name of the clicked menu button.
    ''' </summary>
    Private Sub prPesqOficio_MenuClick(ByRef texto As String) Handles prPesqOficio.MenuClick

        Dim frm As frmOficio
        Dim frmEmail As frmEmail
        Dim ed As oficioED

        Try
            Select Case texto

                Case "btnNovo"
                    frm = New frmOficio()
                    ' Pre-fills the new ofício with the driver chosen in the filter. Tag holds the
                    ' code and may be Nothing if no driver was picked.
                    frm.CarregaForm(txtCondutor.Tag, txtCondutor.Text)

                Case "btnEditar"
                    EditarOficio(prPesqOficio.ItemEDSelecionado)

                Case "btnVisualizar"
                    VisualizarOficio()

                Case "btnCancelar"
                    CancelarOficio()

                Case "btnEnviarEmail"
                    frmEmail = New frmEmail
                    ' The Situação cell and the list item's codGddSituacOfi, which
                    ' HabilitaItensMenuLista reads, are both updated here.
                    ed = frmEmail.CarregaForm(prPesqOficio.ItemEDSelecionado)
                    ' A Nothing result leaves the row and the menu unchanged.
                    If ed IsNot Nothing Then
                        prPesqOficio("situacao", prPesqOficio.LinhaSelecionada()) = goTrataBD.DescrDominio("GPNSITUACAOOFICIO", ed.codGddSituacOfi)
                        prPesqOficio.ItemEDSelecionado.codGddSituacOfi = ed.codGddSituacOfi
                        prPesqOficio_HabilitaItensMenuLista()
                    End If

                ' The footer button loads the next page and appends it to the rows already shown.
                Case "btnRodape"
                    Localizar(True)

            End Select

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' With bMais False the search restarts at offset 0; the caller must clear the list first so
    ''' that row indices start at 0. With bMais True it continues from miContinuacao.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim ed As oficioED, i As Integer
        Dim edLista() As oficioED
        Dim edContinuacao As GpnOficioWS.propriedadesLista
        Dim ws As GpnOficioRNImplClient

        Try
            ws = New GpnOficioRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnOficio"))
            CGpnGen.gSubSetaDadosSessao(ws)

            ed = New oficioED
            edContinuacao = New GpnOficioWS.propriedadesLista

            '--
            If Not bMais Then miContinuacao = 0
            edContinuacao.primeiro = miContinuacao
            edContinuacao.quantidade = miQtdReg

            ' Row index for the cells written below. On the second page, for example, rows 50 to
            ' 99 are filled.
            i = miContinuacao
            ' Missing or invalid criteria skip the service call, so miContinuacao is not advanced.
            If PreencheEdPesquisa(ed) Then
                edLista = ws.localizar(ed, edContinuacao)

                ' Nothing also comes back when a "more" request runs past the last record. The
                ' warning still appears and the footer button is turned off.
                If edLista Is Nothing Then
                    goGeral.FunGen.Aviso("Nenhum registro encontrado", Nothing)
                    prPesqOficio.BotaoRodapeEnable = False
                Else
                    ' Reuses ed as the loop variable, since the search criteria are no longer
                    ' needed.
                    For Each ed In edLista
                        prPesqOficio.AddElemento(ed, True)

                        ' Organs picked from a list come back with varaED. CFC and Outros entries
                        ' only carry the free-text orgaoDestino.
                        If ed.varaED IsNot Nothing Then
                            prPesqOficio("orgaoOficial", i) = ed.varaED.descricao
                        Else
                            prPesqOficio("orgaoOficial", i) = ed.orgaoDestino
                        End If

                        If ed.nomeCondutor <> "" Then
                            prPesqOficio("condutor", i) = ed.nomeCondutor
                        End If

                        ' Prefers the registry from the individual record. Otherwise it uses the
                        ' typed RG fields. If neither is present, the cell keeps whatever
                        ' AddElemento put there.
                        If ed.individuoKgid251ED IsNot Nothing Then
                            prPesqOficio("rgUfCondutor", i) = ed.individuoKgid251ED.k251Registro & "/" & ed.individuoKgid251ED.k251UfIdent
                        ElseIf ed.rgCondutor <> "" Then
                            prPesqOficio("rgUfCondutor", i) = ed.rgCondutor & "/" & ed.ufRgCondutor
                        End If
                        i += 1
                    Next
                    miContinuacao += miQtdReg
                    ' Stays enabled only when a full page came back. For example, 50 of 50 allows
                    ' another request, while 37 means the end was reached.
                    prPesqOficio.BotaoRodapeEnable = miQtdReg = edLista.Length
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(ws)
        End Try
    End Sub

    Private Sub prPesqOficio_BotaoLocalizarEnvia() Handles prPesqOficio.BotaoLocalizarEnvia

        Try
            ' Clearing first keeps the grid's row numbers aligned with the indices Localizar
            ' writes from offset 0.
            prPesqOficio.LimpaLista()
            Localizar(False)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each filled control sets its field plus the matching Specified flag so the optional value is
    ''' sent. The function returns True only if at least one criterion was set. An invalid date
    ''' warns and returns False; an exception goes to TrataErro and the function returns the default
    ''' False.
    ''' </summary>
    Private Function PreencheEdPesquisa(ByRef edPesq As oficioED) As Boolean
        Dim bTemCriterio As Boolean
        Dim dConteudo As Date
        Dim dDataIni As Date
        Dim txt As String

        Try

            If prCodOficio.Text <> "" Then
                txt = prCodOficio.Text.Replace("-", "")
                ' Example: "00012-2023" becomes txt "000122023". The year is "2023", and the
                ' sequence is the first 5 characters of the original text, "00012".
                edPesq.anoOficio = txt.Substring(txt.Length - 4, 4)
                edPesq.anoOficioSpecified = True
                edPesq.seqOficio = prCodOficio.Text.Substring(0, txt.Length - 4)
                edPesq.seqOficioSpecified = True
                bTemCriterio = True
            End If

            If txtCondutor.Tag IsNot Nothing Then
                edPesq.codIndivKgid251d = txtCondutor.Tag
                edPesq.codIndivKgid251dSpecified = True
                bTemCriterio = True
            End If

            ' The generation range counts only when both ends are filled; a single end is silently
            ' ignored. dConteudo only validates, and the TextMask strings themselves are sent.
            If (prDataGeracaoIni.Text <> "") AndAlso (prDataGeracaoFim.Text <> "") Then
                If Not Date.TryParse(prDataGeracaoIni.TextMask, dConteudo) Then
                    goGeral.FunGen.Aviso("Data Geração inicial inválida", Nothing)
                    Return False
                ElseIf Not Date.TryParse(prDataGeracaoFim.TextMask, dConteudo) Then
                    goGeral.FunGen.Aviso("Data Geração final inválida", Nothing)
                    Return False
                Else
                    edPesq.dthGeracaoIni = prDataGeracaoIni.TextMask
                    edPesq.dthGeracaoIniSpecified = True
                    edPesq.dthGeracaoFim = prDataGeracaoFim.TextMask
                    edPesq.dthGeracaoFimSpecified = True
                    bTemCriterio = True
                End If
            End If

            If prDataOficio.Text <> "" Then
                If Not Date.TryParse(prDataOficio.TextMask, dDataIni) Then
                    goGeral.FunGen.Aviso("Data Solicitada inválida", Nothing)
                    Return False
                Else
                    edPesq.dthSolicitada = prDataOficio.TextMask
                    edPesq.dthSolicitadaSpecified = True
                    bTemCriterio = True
                End If
            End If

            ' Mirrors the three cases in prTipoOrgao_SelectedValueChanged. A positive Value means
            ' a list-backed organ type. "CFC" and "Outros" are sent as tipoDestino 2 and 3, with
            ' the typed or picked organ name as orgaoDestino.
            If prTipoOrgao.SelectedItem IsNot Nothing Then
                If prTipoOrgao.Value > 0 Then
                    edPesq.nroIntTipoOrgaoOficial = prTipoOrgao.Value
                    edPesq.nroIntTipoOrgaoOficialSpecified = True
                    If prOrgaoOficial.SelectedItem IsNot Nothing Then
                        'SE O ORGÃO FOR DA LISTA
                        edPesq.nroIntVara = prOrgaoOficial.Value
                        edPesq.nroIntVaraSpecified = True
                    End If
                ElseIf prTipoOrgao.Text.Equals("CFC") Then
                    edPesq.tipoDestino = 2
                    edPesq.tipoOrgao = "CFC"
                    edPesq.tipoDestinoSpecified = True
                    If prOrgaoOficial.Text <> "" Then
                        edPesq.orgaoDestino = prOrgaoOficial.Text
                    End If
                ElseIf prTipoOrgao.Text.Equals("Outros") Then
                    edPesq.tipoDestino = 3
                    edPesq.tipoOrgao = "Outros"
                    edPesq.tipoDestinoSpecified = True
                    If prOrgaoOficial.Text <> "" Then
                        edPesq.orgaoDestino = prOrgaoOficial.Text
                    End If
                End If
                ' Any selected organ type counts as a criterion, even if none of the branches
                ' above matched.
                bTemCriterio = True
            End If

            If PrTipoOficio.SelectedItem IsNot Nothing Then
                edPesq.nroIntTipoDoc = PrTipoOficio.Value
                edPesq.nroIntTipoDocSpecified = True
                bTemCriterio = True
            End If

            ' nroSedex is a string, so it has no Specified flag.
            If prSedex.Text <> "" Then
                edPesq.nroSedex = prSedex.Text
                bTemCriterio = True
            End If

            If Not bTemCriterio Then
                goGeral.FunGen.Aviso("Preencha ao menos um campo de pesquisa", Nothing)
                Return False
            Else
                Return bTemCriterio
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Function

#End Region

#Region "COMBO"
#Region "EVENTOS DOS CONTROLES"
    Private Sub btnPesqCondutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPesqCondutor.Click
        Dim edCond As GpnCondutorWS.condutorGpnED, oModulo As Object

        Try
            oModulo = Nothing
            ' The module is looked up by name, and the search is called late-bound on the returned
            ' Object.
            oModulo = goGeral.PegaAutoModulo("PRILAREN")
            If Not oModulo Is Nothing Then
                edCond = oModulo.CEspecifica.fSHOWPesquisaCondutor(True)
                If Not edCond Is Nothing Then
                    txtCondutor.Text = edCond.nome
                    txtCondutor.Tag = edCond.codIndiv
                Else
                    ' Closing the search without a choice also clears any driver filter set
                    ' earlier.
                    txtCondutor.Text = ""
                    txtCondutor.Tag = Nothing
                End If
            Else
                goGeral.FunGen.Aviso("Módulo PRILAREN não carregado!", Nothing)
            End If
        Catch excErro As Exception
            TrataErro(excErro)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds prOrgaoOficial for the chosen type: a list for positive values, the service's CFC
    ''' names for "CFC", and an empty enabled box for free text under "Outros". Any other type
    ''' disables it.
    ''' </summary>
    Private Sub prTipoOrgao_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTipoOrgao.SelectedValueChanged
        Dim ws As GpnOficioRNImplClient
        Dim ed As oficioED
        Dim edLista() As String
        Try
            prOrgaoOficial.Clear()

            If prTipoOrgao.Value > 0 Then
                CGpnGen.goMontaCombo.MontaComboOrgaoOficial(prOrgaoOficial, prTipoOrgao.Value)
                ' Leaves the refilled list with no selection, so PreencheEdPesquisa does not send
                ' a vara unless the user picks one.
                prOrgaoOficial.SelectedIndex = -1
                prOrgaoOficial.Enabled = True
            ElseIf prTipoOrgao.Text.Equals("CFC") Then
                ws = New GpnOficioRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnOficio"))
                CGpnGen.gSubSetaDadosSessao(ws)
                ed = New oficioED
                ' listaCFC is called with an empty oficioED and returns plain names, not records.
                edLista = ws.listaCFC(ed)
                If edLista IsNot Nothing Then
                    prOrgaoOficial.AddItem(edLista)
                    prOrgaoOficial.Enabled = True
                End If
            ElseIf prTipoOrgao.Text.Equals("Outros") Then
                prOrgaoOficial.Enabled = True
            Else
                prOrgaoOficial.SelectedIndex = -1
                prOrgaoOficial.Enabled = False
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(ws)
        End Try
    End Sub

#End Region

#End Region

#Region "Eventos recuperados de frmOficio"

    Private Sub VisualizarOficio()
        Dim ws As GpnDocumentoArmazenadoRNImplClient
        Dim edDocArmazenado As GpnDocumentoArmazenadoWS.documentoArmazenadoED
        Dim edPDF As GpnDocumentoArmazenadoWS.pdfED

        Try
            ws = New GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
            CGpnGen.gSubSetaDadosSessao(ws)
            edDocArmazenado = New GpnDocumentoArmazenadoWS.documentoArmazenadoED
            edPDF = New GpnDocumentoArmazenadoWS.pdfED

            If prPesqOficio.ItemEDSelecionado IsNot Nothing Then
                edDocArmazenado.nroIntDocArmazenado = prPesqOficio.ItemEDSelecionado.nroIntDocArmazenado
                edDocArmazenado.nroIntDocArmazenadoSpecified = True

                ' The PDF comes back as base64. AbrirArquivo receives a target path in the temp
                ' folder named after the document.
                edPDF = ws.obtemDocumentoArmazenado(edDocArmazenado, True)
                If edPDF IsNot Nothing Then
                    CGpnGen.AbrirArquivo(edPDF.pdfBase64, edPDF.nomeDoArquivo, CGpnGen.PastaTemp() & edPDF.nomeDoArquivo & ".pdf", False)
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(ws)
        End Try
    End Sub

    Private Sub CancelarOficio()
        Dim ed As oficioED, ws As GpnOficioRNImplClient
        Dim nomeArquivoEntrada As String, nomeArquivoSaida As String

        Try
            If prPesqOficio.ItemEDSelecionado IsNot Nothing Then
                ' DefaultButton2 makes No the default, so pressing Enter does not cancel.
                If MsgBox("Deseja cancelar o registro selecionado?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                    ws = New GpnOficioRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnOficio"))
                    CGpnGen.gSubSetaDadosSessao(ws)
                    ed = New oficioED
                    ed.nroIntOficio = prPesqOficio.ItemEDSelecionado.nroIntOficio
                    ed.nroIntOficioSpecified = True
                    ed = ws.cancela(ed)
                    If ed IsNot Nothing Then
                        goGeral.FunGen.Aviso("Registro cancelado com sucesso!", Nothing)

                        ' Example: codOficioFormatado "00012-2023" with driver cell "NOME" gives
                        ' "Oficio-CCSC-000122023-NOME". The driver cell is read here, before
                        ' AtualizaElemento rewrites the row.
                        nomeArquivoSaida = "Oficio-CCSC-" & prPesqOficio.ItemEDSelecionado.codOficioFormatado.ToString.Replace("-", "")
                        If prPesqOficio("condutor", prPesqOficio.LinhaSelecionada()) <> String.Empty Then
                            nomeArquivoSaida = nomeArquivoSaida & "-" & prPesqOficio("condutor", prPesqOficio.LinhaSelecionada())
                        End If

                        nomeArquivoEntrada = CGpnGen.Configuracoes.PastaOficio & nomeArquivoSaida & ".pdf"
                        If My.Computer.FileSystem.FileExists(nomeArquivoEntrada) Then
                            ' RenameFile takes only the new file name, so the file stays in
                            ' PastaOficio as "...-CANCELADO.pdf". A missing file only triggers a
                            ' warning, because the cancellation has already been saved by the
                            ' service.
                            My.Computer.FileSystem.RenameFile(CGpnGen.Configuracoes.PastaOficio & nomeArquivoSaida & ".pdf", nomeArquivoSaida & "-CANCELADO.pdf")
                        Else
                            goGeral.FunGen.Aviso("Arquivo " & nomeArquivoSaida & ".pdf não encontrado. Nome do arquivo não foi modificado.", Nothing)
                        End If

                        ' Refreshes the row from the returned oficioED. The driver column is
                        ' written again afterwards, since it is filled separately, as in
                        ' Localizar.
                        prPesqOficio.AtualizaElemento(ed, prPesqOficio.LinhaSelecionada(), True)
                        If ed.nomeCondutor <> "" Then
                            prPesqOficio("condutor", prPesqOficio.LinhaSelecionada()) = ed.nomeCondutor
                        End If
                    End If
                End If
            Else
                goGeral.FunGen.Aviso("Selecione um registro para cancelar.", Nothing)
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(ws)
        End Try
    End Sub

    Private Sub EditarOficio(ByVal edOficio As oficioED)
        Dim frm As frmOficio

        Try
            ' Editar can be clicked with no selection, which then does nothing.
            If edOficio IsNot Nothing Then
                frm = New frmOficio()
                frm.CarregaForm(edOficio)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Eventos adicionados"
    Private Sub prCodOficio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles prCodOficio.Enter
        Dim txt As String

        Try
            ' Removes the dash on entry so the user edits plain digits. Leave adds it back.
            If prCodOficio.Text <> String.Empty Then
                txt = prCodOficio.Text.Replace("-", "")
                prCodOficio.Text = txt
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub prCodOficio_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles prCodOficio.Leave
        Dim txt As String, txtFormat As String

        Try
            If prCodOficio.Text <> String.Empty Then
                ' Example: "122023" is padded to "000122023", and the dash at position 5 gives
                ' "00012-2023". That is the layout PreencheEdPesquisa splits into sequence and
                ' year.
                txt = prCodOficio.Text.PadLeft(9, "0"c)
                txtFormat = txt.Insert(5, "-")
                prCodOficio.Text = txtFormat
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
