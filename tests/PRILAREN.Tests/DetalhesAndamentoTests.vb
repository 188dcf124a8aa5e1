''' <summary>
''' A case's details: a step with a panel shows it when selected (the postal information of the AR
''' returned, the stored document of the notice issued, an appeal's Recurso do SIT).
''' </summary>
Public Class DetalhesAndamentoTests

    ' Clicks the node with the mouse (the window reads a step's details only on a click).
    Private Shared Sub Clica(ByVal oArvore As TreeView, ByVal oNo As TreeNode)
        ' EnsureVisible expands the node's parents and scrolls it into view, so its Bounds give
        ' real client coordinates; a node hidden in a collapsed stage would report empty bounds,
        ' and the click would land outside it.
        oNo.EnsureVisible()
        ' The left-button single click with no wheel delta falls 5 pixels inside the node's
        ' top-left corner: for a node at (20, 40) the tree receives the click at (25, 45), which
        ' is on the node's text rather than its edge.
        Dim oClique As New MouseEventArgs(MouseButtons.Left, 1, oNo.Bounds.X + 5, oNo.Bounds.Y + 5, 0)
        ' Down, then up, in that order, as a real click arrives, so handlers that act on either
        ' event see the usual sequence.
        For Each sMetodo As String In {"OnMouseDown", "OnMouseUp"}
            ' The protected handlers are reached by reflection on Control and invoked on the tree,
            ' so any override the TreeView has runs and its MouseDown and MouseUp events are
            ' raised.
            GetType(Control).GetMethod(sMetodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oArvore, {oClique})
        Next
        ' Lets the messages and work queued by the click handlers run before the caller looks at
        ' the panel.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AndamentoMostraSeuPainel()
        ' Called first in each test, before the test's own records are loaded.
        Programa.Servidor()
        ' Case 1001's steps 103 (its AR) and 112 (its document stored, field 64), listed in stage 1,
        ' and their details.
        Dim oControle = <controlePropriedades><ctrOrgInc>GPN</ctrOrgInc><ctrUsuInc>1234567</ctrUsuInc></controlePropriedades>
        ' The three services are tied by their numbers: the listing puts steps 103 and 112 under
        ' stage 1 and step 401 under stage 4; each step's details are matched by codEvento and
        ' nroIntAndamento (7, 8, 9); step 112's field 64 holds 17, the nroIntDocArmazenado of the
        ' only stored document; step 401's field 53 holds 202400012345, the value checked in the
        ' window it opens.
        SoapServices.Registros.Carrega(Dados.Com("DetalhesAndamento",
            <servico nome="GpnDetalhesProcessoPenalidade">
                <detalhesProcessoPenalidadeED>
                    <andamentoProcessoEDlista><codEvento>103</codEvento><%= oControle %><dthEvento>2024-03-28T00:00:00</dthEvento>
                        <eventoED><codEtapa>1</codEtapa><codEvento>103</codEvento><descricao>RETORNO DO AR</descricao></eventoED>
                        <indAtual>N</indAtual><indCan>N</indCan><nroIntAndamento>7</nroIntAndamento></andamentoProcessoEDlista>
                    <andamentoProcessoEDlista><codEvento>112</codEvento><%= oControle %><dthEvento>2024-03-19T00:00:00</dthEvento>
                        <eventoED><codEtapa>1</codEtapa><codEvento>112</codEvento><descricao>NOTIFICACAO EMITIDA</descricao></eventoED>
                        <indAtual>N</indAtual><indCan>N</indCan><nroIntAndamento>8</nroIntAndamento></andamentoProcessoEDlista>
                    <etapaED><codEtapa>1</codEtapa><descricao>Notificação</descricao></etapaED>
                    <codProcessoPenalidade>1001</codProcessoPenalidade>
                </detalhesProcessoPenalidadeED>
                <detalhesProcessoPenalidadeED>
                    <andamentoProcessoEDlista><codEvento>401</codEvento><%= oControle %><dthEvento>2024-06-01T00:00:00</dthEvento>
                        <eventoED><codEtapa>4</codEtapa><codEvento>401</codEvento><descricao>RECURSO JARI</descricao></eventoED>
                        <indAtual>N</indAtual><indCan>N</indCan><nroIntAndamento>9</nroIntAndamento></andamentoProcessoEDlista>
                    <etapaED><codEtapa>4</codEtapa><descricao>Recurso</descricao></etapaED>
                    <codProcessoPenalidade>1001</codProcessoPenalidade>
                </detalhesProcessoPenalidadeED>
            </servico>,
            <servico nome="GpnAndamentoProcesso">
                <andamentoProcessoED><codEvento>103</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><%= oControle %>
                    <detalhesResultadoED><informacaoPostalED><nomeDestinatario>JOSE DA SILVA</nomeDestinatario><serieAR>JR</serieAR></informacaoPostalED></detalhesResultadoED>
                    <eventoED><codEtapa>1</codEtapa><codEvento>103</codEvento></eventoED><nroIntAndamento>7</nroIntAndamento></andamentoProcessoED>
                <andamentoProcessoED><codEvento>112</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><%= oControle %>
                    <detalhesResultadoED><valorCampoLista><nroIntCampoAndamento>64</nroIntCampoAndamento><valorNum>17</valorNum></valorCampoLista></detalhesResultadoED>
                    <eventoED><codEtapa>1</codEtapa><codEvento>112</codEvento></eventoED><nroIntAndamento>8</nroIntAndamento></andamentoProcessoED>
                <andamentoProcessoED><codEvento>401</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><%= oControle %>
                    <detalhesResultadoED><defesaRecursoED><codGddTpDefesaRecurso>2</codGddTpDefesaRecurso><nroProtocoloGpd>202600000022</nroProtocoloGpd>
                        <processoPenalidadeED><codTpProcPenl>1</codTpProcPenl></processoPenalidadeED></defesaRecursoED>
                        <valorCampoLista><nroIntCampoAndamento>53</nroIntCampoAndamento><valorNum>202400012345</valorNum></valorCampoLista></detalhesResultadoED>
                    <eventoED><codEtapa>4</codEtapa><codEvento>401</codEvento></eventoED><nroIntAndamento>9</nroIntAndamento></andamentoProcessoED>
            </servico>,
            <servico nome="GpnDocumentoArmazenado">
                <documentoArmazenadoED><nroIntDocArmazenado>17</nroIntDocArmazenado><texto>NOTIFICACAO DE INSTAURACAO</texto></documentoArmazenadoED>
            </servico>))
        ' Collects the text that the dialog-handling calls return; the last assertion requires it
        ' to stay empty and shows it as the failure message.
        Dim sDialogos As String = ""
        ' The main window is disposed in Finally whatever the outcome, so a failed assertion does
        ' not leave it open for the next test.
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' The search screen is opened through its menu item and identified by its form name.
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            ' A case row is added and row 0 selected, so the Detalhes action has a case to act on.
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            ' Single fails the test if the action opens no details window or more than one.
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"))
            Dim oDetalhes As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmDetalhesProcesso")
            Dim oArvore As TreeView = Programa.Controle(Of TreeView)(oDetalhes, "treeMenu")
            ' Stages are matched by exact text, the etapaED descricao; steps below them are
            ' matched with Contains, so a node whose text holds more than the step's descricao
            ' still matches.
            Dim oEtapa As TreeNode = oArvore.Nodes("nodoEtapas").Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Notificação")
            ' The selected step's panel is placed in pnlBase, and each assertion below looks only
            ' at its direct child controls.
            Dim oPainel As Control = Programa.Controle(Of Control)(oDetalhes, "pnlBase")

            sDialogos &= Programa.FechaDialogos(Sub() Clica(oArvore, oEtapa.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text.Contains("RETORNO DO AR"))))
            ' Single requires exactly one postal panel; its txtNome shows the nomeDestinatario of
            ' step 103's informacaoPostalED.
            Assert.Equal("JOSE DA SILVA", Programa.Controle(Of Control)(oPainel.Controls.OfType(Of PRILAREN.ucInformacaoPostal).Single(), "txtNome").Text)

            sDialogos &= Programa.FechaDialogos(Sub() Clica(oArvore, oEtapa.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text.Contains("NOTIFICACAO EMITIDA"))))
            ' The call count taken here lets Chamadas(iLinhas) inspect only the calls logged from
            ' the button click onward.
            Dim iLinhas As Integer = Programa.Chamadas().Length
            ' The document is written and handed to the desktop's program for PDFs, which a test
            ' machine may lack (its notice names the file).
            Programa.FechaDialogos(Sub() Programa.Primeiro(Of Button)(oPainel.Controls.OfType(Of PRILAREN.ucVisualizarPDF).Single()).PerformClick())
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("obtemDocumentoArmazenado: returned 1 record(s) for {nroIntDocArmazenado=17}"))

            ' The appeal's step shows Recurso do SIT, which hands its SIT protocol (field 53) to PRAGIDREC.
            Dim oRecurso As TreeNode = oArvore.Nodes("nodoEtapas").Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Recurso").Nodes(0)
            ' Nodes(0) is step 401, the only step listed under stage 4.
            sDialogos &= Programa.FechaDialogos(Sub() Clica(oArvore, oRecurso))
            Dim oBotao As Control = Programa.Controle(Of Control)(oPainel.Controls.OfType(Of PRILAREN.ucDetalhesDefesaRecurso).Single(), "btnRecurso")
            ' The button is shown for step 401, whose details carry a defesaRecursoED together
            ' with field 53.
            Assert.True(oBotao.Visible)
            ' The form count before the click is the index the newly opened form takes in
            ' OpenForms.
            Dim iAbertas As Integer = Application.OpenForms.Count
            sDialogos &= Programa.FechaDialogos(Sub() CType(oBotao, Button).PerformClick())
            ' The first control of the opened form must show field 53's 202400012345, the SIT
            ' protocol handed on.
            Assert.Contains("202400012345", Application.OpenForms(iAbertas).Controls(0).Text)
            ' Closed here so the form does not stay open into later tests.
            Application.OpenForms(iAbertas).Close()
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
            ' The default records are loaded back, so later tests do not see this test's services.
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' A step whose details have no panel of their own shows what they hold: the decision (300) of a
    ' case type with no panel, its note (field 54) alone; an e-mail's step (361) with no e-mail,
    ' its notice.
    <Fact>
    Public Sub AndamentoSemPainelProprio()
        Programa.Servidor()
        Dim oControle = <controlePropriedades><ctrOrgInc>GPN</ctrOrgInc><ctrUsuInc>1234567</ctrUsuInc></controlePropriedades>
        ' Step 300 belongs to case type 9 and holds only field 54's text; step 361 holds a
        ' tipoServicoGPD of EMAIL and no e-mail data, so neither step has a panel of its own to
        ' show.
        SoapServices.Registros.Carrega(Dados.Com("DetalhesSemPainel",
            <servico nome="GpnDetalhesProcessoPenalidade">
                <detalhesProcessoPenalidadeED>
                    <andamentoProcessoEDlista><codEvento>300</codEvento><%= oControle %><dthEvento>2024-05-02T00:00:00</dthEvento>
                        <eventoED><codEtapa>3</codEtapa><codEvento>300</codEvento><descricao>DECISAO</descricao></eventoED>
                        <indAtual>N</indAtual><indCan>N</indCan><nroIntAndamento>11</nroIntAndamento></andamentoProcessoEDlista>
                    <andamentoProcessoEDlista><codEvento>361</codEvento><%= oControle %><dthEvento>2024-05-03T00:00:00</dthEvento>
                        <eventoED><codEtapa>3</codEtapa><codEvento>361</codEvento><descricao>EMAIL ENVIADO</descricao></eventoED>
                        <indAtual>N</indAtual><indCan>N</indCan><nroIntAndamento>12</nroIntAndamento></andamentoProcessoEDlista>
                    <etapaED><codEtapa>3</codEtapa><descricao>Penalidade</descricao></etapaED>
                    <codProcessoPenalidade>1001</codProcessoPenalidade>
                </detalhesProcessoPenalidadeED>
            </servico>,
            <servico nome="GpnAndamentoProcesso">
                <andamentoProcessoED><codEvento>300</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><%= oControle %>
                    <detalhesResultadoED><valorCampoLista><nroIntCampoAndamento>54</nroIntCampoAndamento><valorTxt>EFEITO SUSPENSIVO CONCEDIDO</valorTxt></valorCampoLista></detalhesResultadoED>
                    <eventoED><codEtapa>3</codEtapa><codEvento>300</codEvento></eventoED><nroIntAndamento>11</nroIntAndamento>
                    <processoPenalidadeED><codTpProcPenl>9</codTpProcPenl></processoPenalidadeED></andamentoProcessoED>
                <andamentoProcessoED><codEvento>361</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><%= oControle %>
                    <detalhesResultadoED><tipoServicoGPD>EMAIL</tipoServicoGPD></detalhesResultadoED>
                    <eventoED><codEtapa>3</codEtapa><codEvento>361</codEvento></eventoED><nroIntAndamento>12</nroIntAndamento></andamentoProcessoED>
            </servico>))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"))
            Dim oDetalhes As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmDetalhesProcesso")
            Dim oArvore As TreeView = Programa.Controle(Of TreeView)(oDetalhes, "treeMenu")
            ' Both steps sit under stage 3, whose etapaED descricao is Penalidade.
            Dim oEtapa As TreeNode = oArvore.Nodes("nodoEtapas").Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Penalidade")
            Dim oPainel As Control = Programa.Controle(Of Control)(oDetalhes, "pnlBase")

            sDialogos &= Programa.FechaDialogos(Sub() Clica(oArvore, oEtapa.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text.Contains("DECISAO"))))
            ' The array comparison requires exactly one text box directly in the panel, and that
            ' it show field 54's text and nothing else.
            Assert.Equal({"EFEITO SUSPENSIVO CONCEDIDO"}, oPainel.Controls.OfType(Of prTextBox).Select(Function(t) t.Text).ToArray)

            sDialogos &= Programa.FechaDialogos(Sub() Clica(oArvore, oEtapa.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text.Contains("EMAIL ENVIADO"))))
            ' After the e-mail step is clicked, the single text box holds the notice instead, so
            ' the decision's text box is gone from the panel.
            Assert.Equal({"Não foram encontradas informações para este email."}, oPainel.Controls.OfType(Of prTextBox).Select(Function(t) t.Text).ToArray)
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' The judgment step of a manual case shows, in its Pena Judicial, the judicial penalty of its
    ' details (5 years), not the other one they hold (2 years): a manual cassation (type 23), and a
    ' serious accident (type 25).
    <Fact>
    Public Sub JulgamentoMostraAPenaJudicial()
        Programa.Servidor()
        Dim oControle = <controlePropriedades><ctrOrgInc>GPN</ctrOrgInc><ctrUsuInc>1234567</ctrUsuInc></controlePropriedades>
        ' Each tuple is codEvento, nroIntAndamento, codTpProcPenl and descricao: step 300 (11) of
        ' case type 23 and step 317 (12) of case type 25, both under stage 3.
        Dim aoPassos = {Tuple.Create(300, 11, 23, "JULGAMENTO CASSACAO"), Tuple.Create(317, 12, 25, "JULGAMENTO ACIDENTE")}
        ' Elements() yields the three flags alone, so they are placed as children of each penalty
        ' instead of inside a pena element.
        Dim oSuspensao = <pena><indExames>N</indExames><indPrazoIndeterminado>N</indPrazoIndeterminado><indSuspensao>S</indSuspensao></pena>.Elements()
        ' Both penalties carry the same flags and differ only in years, 2 against 5, so a 5 on
        ' screen can come only from penaCnhJudicialED.
        Dim oPenas = <penas><penaCnhED><%= oSuspensao %><qtdAnoSuspensao>2</qtdAnoSuspensao></penaCnhED>
                         <penaCnhJudicialED><%= oSuspensao %><qtdAnoSuspensao>5</qtdAnoSuspensao></penaCnhJudicialED></penas>.Elements()
        ' Each query produces one element per tuple, so the listing and the details hold the two
        ' steps with matching codEvento and nroIntAndamento; one official body record is loaded
        ' alongside them.
        SoapServices.Registros.Carrega(Dados.Com("PenaJudicial",
            <servico nome="GpnDetalhesProcessoPenalidade">
                <detalhesProcessoPenalidadeED>
                    <%= From p In aoPassos Select <andamentoProcessoEDlista><codEvento><%= p.Item1 %></codEvento><%= oControle %><dthEvento>2026-05-04T00:00:00</dthEvento>
                            <eventoED><codEtapa>3</codEtapa><codEvento><%= p.Item1 %></codEvento><descricao><%= p.Item4 %></descricao></eventoED>
                            <indAtual>N</indAtual><indCan>N</indCan><nroIntAndamento><%= p.Item2 %></nroIntAndamento></andamentoProcessoEDlista> %>
                    <etapaED><codEtapa>3</codEtapa><descricao>Julgamento</descricao></etapaED>
                    <codProcessoPenalidade>1001</codProcessoPenalidade>
                </detalhesProcessoPenalidadeED>
            </servico>,
            <servico nome="GpnAndamentoProcesso">
                <%= From p In aoPassos Select <andamentoProcessoED><codEvento><%= p.Item1 %></codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><%= oControle %>
                        <detalhesResultadoED><%= oPenas %></detalhesResultadoED>
                        <eventoED><codEtapa>3</codEtapa><codEvento><%= p.Item1 %></codEvento></eventoED><nroIntAndamento><%= p.Item2 %></nroIntAndamento>
                        <processoPenalidadeED><codProcessoPenalidade>1001</codProcessoPenalidade><codTpProcPenl><%= p.Item3 %></codTpProcPenl></processoPenalidadeED></andamentoProcessoED> %>
            </servico>,
            <servico nome="GpnTipoOrgaoOficial">
                <tipoOrgaoOficialED><descricao>PODER JUDICIARIO</descricao><indAtivo>S</indAtivo><nroIntTipoOrgaoOficial>1</nroIntTipoOrgaoOficial><sigla>PJ</sigla></tipoOrgaoOficialED>
            </servico>))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"))
            Dim oDetalhes As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmDetalhesProcesso")
            Dim oArvore As TreeView = Programa.Controle(Of TreeView)(oDetalhes, "treeMenu")
            Dim oEtapa As TreeNode = oArvore.Nodes("nodoEtapas").Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Julgamento")
            ' The same details are checked for both case types, 23 and then 25.
            For Each oPasso In aoPassos
                ' Each step node is found by the tuple's descricao and clicked inside the
                ' dialog-handling call.
                sDialogos &= Programa.FechaDialogos(Sub() Clica(oArvore, oEtapa.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text.Contains(oPasso.Item4))))
                ' SingleOrDefault yields Nothing when no child of pnlBase is a manual-case panel,
                ' and fails if there is more than one.
                Dim oPainel As Control = Programa.Controle(Of Control)(oDetalhes, "pnlBase").Controls.Cast(Of Control).SingleOrDefault(Function(c) TypeOf c Is PRILAREN.ICadastroProcessoManual)
                ' The collected dialog text is the failure message, so any message shown instead
                ' of the panel explains its absence.
                Assert.True(oPainel IsNot Nothing, sDialogos)
                ' prQtdAno must show 5, the judicial penalty's years, and not the 2 of penaCnhED.
                Assert.Equal("5", Programa.Controle(Of Control)(oPainel, "prQtdAno").Text)
            Next
            ' Any dialog text collected during either step fails the test.
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
