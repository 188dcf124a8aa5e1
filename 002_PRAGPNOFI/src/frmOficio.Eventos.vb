' Drives the official-letter form: the CarregaForm overloads set the operation mode, fill the
' signature combo and call Inicializa, which builds the combos, trims the rich-text editor's
' toolbar and shows the form. Choosing a letter type clears and re-lays out the form, and the
' organ-type and organ combos cascade into organ and recipient lists fetched from the GpnOficio
' and GpnVara services. Prepare fills the editor with server-built paragraphs, preview saves a PDF
' to the temp folder and opens it, and generate submits the letter and then closes, resets for a
' new letter or keeps the saved record for follow-up buttons. Every service call here creates a
' client, sets session data on it and closes it in a Finally block, so a failed call still
' releases the client before TrataErro reports the error.
Imports ZALVORO
Imports JalsaRia


Partial Public Class frmOficio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Callers must set moOperacao before calling, because the editor's initial visibility is read
    ''' from it near the end; the type combo it fills is the one CarregaForm later selects into.
    ''' </summary>
    Private Sub Inicializa()
        Try

            Call CGpnGen.goMontaCombo.MontaComboTipoOrgao(Me.prTipoOrgao, 0, True)
            Call MontaComboDestinatarioVocativo()

            Call Geral.MontaComboTipoDocumento(PrTipoOficio, True, False)

            Me.prEditorRTF.FonteTexto = New Font("Arial", 10)

            ' Toolbar controls are found by their child names inside the editor, so renaming them
            ' there silently stops this customization; the 40-pixel panel and the text box placed
            ' at y 50 leave a 10-pixel gap between them.
            For Each child As Control In Me.prEditorRTF.Controls
                If child.Name.Equals("picControles") Then
                    child.Height = 40
                    For Each Item As Control In child.Controls
                        If Item.Name.Equals("cboSizeCombo") Then
                            Item.Visible = False
                        ElseIf Item.Name.Equals("cboFontCombo") Then
                            Item.Visible = False
                        ElseIf Item.Name.Equals("chkAlignRight") Then
                            Item.Visible = False
                        ElseIf Item.Name.Equals("chkAlignCenter") Then
                            Item.Visible = False
                        ElseIf Item.Name.Equals("chkAlignLeft") Then
                            Item.Visible = False
                        End If
                    Next
                ElseIf child.Name.Equals("rtfRichTextBox") Then
                    child.Location = New Point(0, 50)
                End If
            Next

            ' Only an existing letter opens with the editor visible; a new one waits for prepare
            ' or for the type handler's blank-letter case.
            Call MostraEditorTexto(moOperacao = enumOperacao.Editar)

            Call goGeral.ShowForm(Me, False)
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

#Region "Funções Publicas do Formulário"

    Public Sub CarregaForm()
        Try
            ' Default entry point opens the form on the "OficioPadrao" letter type.
            Call CarregaForm("OficioPadrao")
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Public Sub CarregaForm(ByVal sSiglaTpDoc As String)
        Try
            moOperacao = enumOperacao.Novo

            ' Signatures for a new letter come from the current session's sector and operator,
            ' whereas the edit overload uses the record's own values.
            Call PopulaComboAssinaturas(goGeral.MDI.objSysCOM.setor, goGeral.MDI.objSysCOM.Operador)

            Call Inicializa()

            ' The type is selected only after Inicializa has filled the combo; the selection fires
            ' PrTipoOficio_SelectedIndexChanged, which clears the form and sets the title and
            ' layout.
            Me.PrTipoOficio.SelectedIndex = Me.PrTipoOficio.IndexOf(sSiglaTpDoc)
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Public Sub CarregaForm(ByVal iCondutor As Integer, sNomeCondutor As String)
        Try
            ' An empty name leaves any previously stored driver untouched; the stored name is
            ' later copied into txtCondutor by the type-change handler when the driver-button
            ' option is active.
            If sNomeCondutor <> String.Empty Then
                miCodIndiv = iCondutor
                msNomeCondutor = sNomeCondutor
            End If

            Call CarregaForm()
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Public Sub CarregaForm(ByVal oficioED As GpnOficioWS.oficioED)
        Try
            ' Mode and record are set before Inicializa so the editor starts visible and
            ' PopulaCamposParaEdicao has the record to read.
            moOperacao = enumOperacao.Editar
            moOficioED = oficioED

            Call PopulaComboAssinaturas(moOficioED.clienteAssinatura, CLng(moOficioED.usuarioAssinatura))

            ' Type and organ type are locked while editing so the letter's kind and issuing organ
            ' stay as stored.
            Me.PrTipoOficio.Enabled = False
            Me.prTipoOrgao.Enabled = False

            Call Inicializa()

            Call PopulaCamposParaEdicao()
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

#End Region

#Region " Funções Privadas do Formulário"

    Private Sub btnPreparaOficio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreparaOficio.Click
        Dim oOficioED As GpnOficioWS.oficioED
        Dim asResultado() As String
        Dim oManGpnOficio As GpnOficioWS.GpnOficioRNImplClient
        Dim sLinha As String


        Try

            ' Cleared up front so a rejected form or an empty server answer leaves no stale text
            ' behind.
            Me.prEditorRTF.Text = String.Empty

            oOficioED = Me.PopulaCamposOficio(New GpnOficioWS.oficioED)

            ' PopulaCamposOficio returning Nothing stops the request before any service call is
            ' made.
            If Not oOficioED Is Nothing Then
                oManGpnOficio = New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnOficio"))

                Call CGpnGen.gSubSetaDadosSessao(oManGpnOficio)


                Try
                    asResultado = oManGpnOficio.prepara(oOficioED)
                Finally
                    CGpnGen.FechaCliente(oManGpnOficio)
                End Try

                If Not asResultado Is Nothing Then

                    For Each sLinha In asResultado
                        ' Every returned line is followed by two line breaks, e.g. {"A","B"} gives
                        ' "A", blank line, "B", blank line, so paragraphs stay separated in the
                        ' editor.
                        Me.prEditorRTF.Text &= sLinha & vbNewLine & vbNewLine
                    Next

                    ' Called only once the editor holds the prepared text, after which the preview
                    ' and generate buttons become available.
                    Call PopulaVariaveisParaEventoLeave()

                    btnPreview.Visible = True
                    btnGerarOficio.Visible = True

                    Call MostraEditorTexto(True)
                End If
            End If

        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub btnPesqCondutor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesqCondutor.Click

        Dim oAuxCondutor As Object
        Dim oCondutorEd As GpnCondutorWS.condutorGpnED

        Try

            ' The previous driver is dropped before searching, so a cancelled search leaves no
            ' driver selected.
            miCodIndiv = Nothing
            Me.txtCondutor.Text = String.Empty


            ' The module object is used late-bound, so CEspecifica and fSHOWPesquisaCondutor are
            ' resolved only at run time.
            oAuxCondutor = goGeral.PegaAutoModulo("PRILAREN")

            If Not oAuxCondutor Is Nothing Then
                oCondutorEd = oAuxCondutor.CEspecifica.fSHOWPesquisaCondutor(True)

                If Not oCondutorEd Is Nothing Then
                    msNomeCondutor = oCondutorEd.nome
                    miCodIndiv = oCondutorEd.codIndiv
                    Me.txtCondutor.Text = msNomeCondutor
                End If
            Else
                Call goGeral.FunGen.Aviso("Módulo PRILAREN não carregado!", Nothing)
            End If
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Try
            Me.Close()
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Try

            Dim oOficioED As New GpnOficioWS.oficioED
            Dim oManGpnOficio As GpnOficioWS.GpnOficioRNImplClient
            Dim asResultado As GpnOficioWS.pdfED
            Dim frmPreview As frmPreviewOficio
            Dim sArquivo As String

            ' When editing, the stored record is sent so the preview is built from the existing
            ' letter filled with the current form values.
            If Not Me.moOficioED Is Nothing Then
                oOficioED = Me.moOficioED
            End If

            oOficioED = Me.PopulaCamposOficio(oOficioED)

            If Not oOficioED Is Nothing Then

                oManGpnOficio = New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnOficio"))

                Call CGpnGen.gSubSetaDadosSessao(oManGpnOficio)

                Try
                    asResultado = oManGpnOficio.preview(oOficioED)
                Finally
                    CGpnGen.FechaCliente(oManGpnOficio)
                End Try
                If Not asResultado Is Nothing Then

                    ' DateTime.Now.Ticks makes the file name differ on every preview, so earlier
                    ' PDFs in the temp folder are not overwritten.
                    sArquivo = "Oficio_" & DateTime.Now.Ticks.ToString & ".pdf"

                    Call CGpnGen.SalvarArquivo(asResultado.pdfBase64,
                                               sArquivo,
                                               CGpnGen.PastaTemp & sArquivo)

                    frmPreview = New frmPreviewOficio
                    ' Only a True return from the preview form acts: the form closes unless "keep
                    ' screen" is checked, in which case it resets to a fresh new letter.
                    If frmPreview.CarregaForm(oOficioED, CGpnGen.PastaTemp & sArquivo, Me.txtCondutor.Text) Then
                        If Not chkManterTela.Checked Then
                            Close()
                        Else
                            moOperacao = enumOperacao.Novo
                            moOficioED = Nothing
                            prEditorRTF.Text = String.Empty
                        End If
                    End If

                End If
            End If

        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub btnGerarOficio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGerarOficio.Click

        Try
            Dim oOficioED As New GpnOficioWS.oficioED
            Dim oFrmEmail As frmEmail
            Dim ret As GpnOficioWS.oficioED
            Dim oManGpnOficio As GpnOficioWS.GpnOficioRNImplClient
            Dim oAnterior As New GpnOficioWS.oficioED

            ' With no stored record oAnterior stays empty and the restore branch at the end is
            ' skipped.
            If Not Me.moOficioED Is Nothing Then
                oOficioED = Me.moOficioED
                ' The list's record: a failed generation gives it back its old values.
                CFunGen.ClonarObjeto(oAnterior, oOficioED)
            End If

            oOficioED = Me.PopulaCamposOficio(oOficioED)

            If Not oOficioED Is Nothing Then

                ' An empty editor aborts generation with a warning before anything is sent to the
                ' server.
                If Me.prEditorRTF.Text = String.Empty Then
                    Call goGeral.FunGen.Aviso("Texto do Ofício deve ser digitado.", Nothing)
                    Exit Sub
                End If

                ' On success the next step depends on the letter's sigla; on failure an edited
                ' record gets its previous values back.
                If Geral.GerarOficio(oOficioED) Then

                    ' Caso seja oficio da DRCM envia o email de forma automatica ao gerar o oficio
                    If oOficioED.siglaOficio.Equals("OfMedAdmBPrev") _
                       Or oOficioED.siglaOficio.Equals("OfMedAdmDJud") _
                       Or oOficioED.siglaOficio.Equals("OfMedAdmDen") Then

                        ' For these three types the full record is reread with consultaSimples
                        ' before the e-mail form opens, and the form closes whether or not the
                        ' user agrees to send.
                        If System.Windows.Forms.MessageBox.Show(
                            Me, "Deseja enviar oficio gerado?", "",
                            MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                            oManGpnOficio = New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnOficio"))

                            Call CGpnGen.gSubSetaDadosSessao(oManGpnOficio)

                            Try
                                moOficioED = oManGpnOficio.consultaSimples(oOficioED)
                            Finally
                                CGpnGen.FechaCliente(oManGpnOficio)
                            End Try

                            oFrmEmail = New frmEmail()

                            ret = oFrmEmail.CarregaForm(Me.moOficioED)
                        End If

                        Close()
                    Else
                        'Verifica se deve fechar a tela após a geração do oficio
                        If Not chkManterTela.Checked And
                           Not oOficioED.siglaOficio.Equals("OfiDevCNHComAlt") And
                           Not oOficioED.siglaOficio.Equals("OfiDevCNHSemAlt") Then

                            Close()
                        ElseIf oOficioED.siglaOficio.Equals("OfiDevCNHComAlt") Or oOficioED.siglaOficio.Equals("OfiDevCNHSemAlt") Then
                            oManGpnOficio = New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnOficio"))

                            Call CGpnGen.gSubSetaDadosSessao(oManGpnOficio)

                            Try
                                ' The reread record becomes moOficioED so the edit, view and send
                                ' buttons shown below work on the saved letter, while preview and
                                ' generate are disabled to prevent a second submission.
                                Me.moOficioED = oManGpnOficio.consultaSimples(oOficioED)
                            Finally
                                CGpnGen.FechaCliente(oManGpnOficio)
                            End Try

                            btnPreview.Enabled = False
                            btnGerarOficio.Enabled = False
                            Me.prEditorRTF.Text = String.Empty

                            btnEditar.Visible = True
                            btnVisualizar.Visible = True
                            btnEnviar.Visible = True

                        Else
                            ' Reached only when "keep screen" is checked for other types: the form
                            ' returns to new mode for the next letter.
                            moOperacao = enumOperacao.Novo
                            moOficioED = Nothing
                            prEditorRTF.Text = String.Empty
                        End If

                    End If
                ElseIf Not Me.moOficioED Is Nothing Then
                    CFunGen.ClonarObjeto(Me.moOficioED, oAnterior)
                End If
            End If


        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            Call Limpar()
        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub prTipoOrgao_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTipoOrgao.SelectedIndexChanged
        Dim asListaCFC() As String
        Dim oManGpnOficio As GpnOficioWS.GpnOficioRNImplClient

        Try

            ' Organ combo is reset to a disabled drop-down list and the "Outros" flag cleared
            ' before deciding what the new organ type allows.
            Me.prOrgaoOficial.Clear()

            Me.prOrgaoOficial.DropDownStyle = ComboBoxStyle.DropDownList
            Me.prOrgaoOficial.Enabled = False

            Me.mbTipoOrgaoOutros = False


            ' A positive value is a catalogued organ type; otherwise the typed text decides: "CFC"
            ' loads the CFC list from the service, "Outros" turns the combo into free text, and
            ' anything else leaves the organ combo disabled.
            If Me.prTipoOrgao.Value > 0 Then
                'Selecionou algum tipo de orgão, monta a Combo de Órgão conforme o tipo de Orgão selecionado.
                Call CGpnGen.goMontaCombo.MontaComboOrgaoOficial(Me.prOrgaoOficial, Me.prTipoOrgao.Value)

                Me.prOrgaoOficial.Enabled = True
            ElseIf Me.prTipoOrgao.Text.Trim <> String.Empty Then
                'Não selecionou nenhum tipo de Orgão.
                If Me.prTipoOrgao.Text.Equals("CFC") Then
                    'Sigla CFC
                    oManGpnOficio = New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnOficio"))

                    Call CGpnGen.gSubSetaDadosSessao(oManGpnOficio)

                    Try
                        asListaCFC = oManGpnOficio.listaCFC(New GpnOficioWS.oficioED)
                    Finally
                        CGpnGen.FechaCliente(oManGpnOficio)
                    End Try

                    If Not asListaCFC Is Nothing Then
                        Me.prOrgaoOficial.AddItem(asListaCFC)
                        Me.prOrgaoOficial.Enabled = True

                    End If
                ElseIf Me.prTipoOrgao.Text.Equals("Outros") Then
                    Me.prOrgaoOficial.DropDownStyle = ComboBoxStyle.Simple
                    Me.prOrgaoOficial.Enabled = True

                    Me.mbTipoOrgaoOutros = True
                End If
            End If

            ' Runs on every path, after mbTipoOrgaoOutros has reached its final value for this
            ' selection.
            Call AjustaControlesAbaGeral()


        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub prOrgaoOficial_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prOrgaoOficial.SelectedValueChanged
        Dim asListaAutoridadesOrgao() As GpnVaraWS.autoridadeOrgaoED
        Dim oManGpnVara As GpnVaraWS.GpnVaraRNImplClient
        Dim oManGpnOficio As GpnOficioWS.GpnOficioRNImplClient
        Dim ultimoDestinatario As String

        Try

            ' Cleared first, so for "Outros" or an unselected organ the recipient list stays
            ' empty.
            Me.prDestinatario.Clear()

            If Me.prTipoOrgao.Value > 0 Then


                ' The organ value is sent as the vara number; the second call preselects the last
                ' recipient used for that vara, but only when the authority list came back.
                If Me.prOrgaoOficial.Value > 0 Then
                    'Vara Judícial
                    oManGpnVara = New GpnVaraWS.GpnVaraRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnVara"))

                    Call CGpnGen.gSubSetaDadosSessao(oManGpnVara)

                    Try
                        asListaAutoridadesOrgao = oManGpnVara.listaAutoridadesOrgao(New GpnVaraWS.varaED With {.nroIntVaraSpecified = True, .nroIntVara = Me.prOrgaoOficial.Value})
                    Finally
                        CGpnGen.FechaCliente(oManGpnVara)
                    End Try

                    If Not asListaAutoridadesOrgao Is Nothing Then
                        Me.prDestinatario.AddItem(asListaAutoridadesOrgao)
                        Me.prDestinatario.DisplayMember = "nome"

                        oManGpnOficio = New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnOficio"))

                        Call CGpnGen.gSubSetaDadosSessao(oManGpnOficio)

                        Try
                            ultimoDestinatario = oManGpnOficio.consultaUltimoDestinatario(New GpnOficioWS.oficioED With {.nroIntVaraSpecified = True, .nroIntVara = Me.prOrgaoOficial.Value})
                        Finally
                            CGpnGen.FechaCliente(oManGpnOficio)
                        End Try

                        If ultimoDestinatario <> String.Empty Then
                            Me.prDestinatario.Text = ultimoDestinatario
                        End If
                    End If
                End If
            Else
                If Me.prTipoOrgao.Text.Equals("CFC") Then
                    'Orgao Oficial = Código CFC
                    CGpnGen.goMontaCombo.MontaComboDestinatarioOficioCFC(Me.prDestinatario, Me.prOrgaoOficial.Text)

                    ' A single recipient is selected automatically; with at least one, the
                    ' vocative item chosen depends on whether PegaAmbiente returns 0.
                    If Me.prDestinatario.Count = 1 Then
                        Me.prDestinatario.SelectedIndex = 0
                    End If

                    If Me.prDestinatario.Count > 0 Then
                        If CGpnGen.PegaAmbiente = 0 Then
                            'Vocativo Autoridade
                            Me.prDestVocativo.SelectedIndex = Me.prDestVocativo.IndexOf(30)
                        Else
                            'Vocativo Autoridade
                            Me.prDestVocativo.SelectedIndex = Me.prDestVocativo.IndexOf(6)
                        End If

                    End If
                End If
            End If

        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub prUf_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles prUf.Changed
        Try


            Me.prMunicipio.Clear()
            ' Municipalities are reloaded only for a non-empty UF; clearing the UF leaves the
            ' municipality list empty.
            If Me.prUf.Text <> String.Empty Then
                Call CGpnGen.goEndereco.MontaComboMunicCEP(Me.prMunicipio, Me.prUf.Text, True, True, False)
            End If


        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

    Private Sub PrTipoOficio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrTipoOficio.SelectedIndexChanged
        Try

            ' Title starts as the mode's enum name, e.g. "Novo", and gets the type text appended
            ' below when a type is selected.
            Me.Text = System.Enum.GetName(moOperacao.GetType, moOperacao)

            mbTipoOrgaoOutros = False

            ' Every type change clears the form and re-lays out the tabs before type-specific
            ' defaults are applied.
            Call Limpar()


            Call AjustaLayoutAbas()

            If Me.PrTipoOficio.SelectedIndex <> -1 Then

                Me.Text &= " " & Me.PrTipoOficio.Text

                ' Ofícios ref. Proc. Seletivos de Simplificação de Cond. DD e Imp. Liberados - Orgão Oficial = Poder Judiciário
                ' Ofício de autorização de impressão de CNH de Motorista das Forças Armadas Liberado / CFC obriga selecionar Poder Judiciário
                If Me.PrTipoOficio.Value = "OficioPSDDE" _
                  Or Me.PrTipoOficio.Value = "OficioCondSPSDD" _
                  Or Me.PrTipoOficio.Value = "ODJImpLiberado" _
                  Or Me.PrTipoOficio.Value = "ODJImpNHab" _
                  Or Me.PrTipoOficio.Value = "ODJAdiplNaoHab" Then

                    ' Setting the organ-type index fires prTipoOrgao_SelectedValueChanged, which
                    ' loads that type's organ list.
                    Me.prTipoOrgao.SelectedIndex = Me.prTipoOrgao.IndexOfText("Poder Judiciário")
                ElseIf Me.PrTipoOficio.Value = "ODJDENATRAN" _
                  Or Me.PrTipoOficio.Value = "ODJDENATRANOL" Then
                    Me.prOficioReq.LabelText = "Oficio BCA:"
                    Me.prPEC.LabelText = "Processo BCA:"
                End If

            End If

            ' Only in new mode: the blank-letter type "OficioBranco" opens the editor at once,
            ' other types wait for prepare.
            If moOperacao = enumOperacao.Novo Then
                Call MostraEditorTexto(Me.PrTipoOficio.Value = "OficioBranco")
            End If

            Call HabilitaBotoes()

            ' Bit test on the tab options: the stored driver name goes back into txtCondutor only
            ' when the driver button is enabled for this layout and a name was stored.
            If (opcoesGeral And enumTabGeral.BotaoCondutor) = enumTabGeral.BotaoCondutor AndAlso msNomeCondutor <> String.Empty Then
                Me.txtCondutor.Text = msNomeCondutor
            End If


        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub

#End Region

    Private Sub prOficioReq_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOficioReq.Leave
        Try
            ' When the requested-letter number changes and the editor contains the old reference,
            ' every "Ofício nº " plus old number is replaced, e.g. msOficioReq "123" and new text
            ' "456" turns "Ofício nº 123" into "Ofício nº 456"; if the old text is not found,
            ' msOficioReq keeps its old value.
            If Me.prEditorRTF.Text <> String.Empty AndAlso msOficioReq <> Me.prOficioReq.Text AndAlso Me.prEditorRTF.Text.Contains("Ofício nº " & msOficioReq) Then
                Me.prEditorRTF.Text = Me.prEditorRTF.Text.Replace("Ofício nº " & msOficioReq, "Ofício nº " & Me.prOficioReq.Text)

                msOficioReq = Me.prOficioReq.Text
            End If

        Catch oExcecao As Exception
            Call TrataErro(oExcecao)
        End Try
    End Sub
End Class
