' Windows form that searches editais through the GpnEdital web service and then acts on the rows
' the user checks in the PrLista1 grid. The constructor fills the filter combos and binds menu
' permissions, PrLista1_Valida checks the situation and period filters, and the
' BotaoLocalizarEnvia handler builds an editalED filter, calls pesquisaEdital and loads the result
' into PrLista1. Menu clicks pass the checked row indices from LinhasSelecionadas to the confirm,
' cancel, publish and send-for-publication routines, which call the service once per edital and
' replace the grid row with the returned record. HabilitaBotoes recomputes which menu items are
' enabled from the situation codes of the checked rows after a search and after each checkbox
' change. Each service call opens its own proxy, stamps it with session data through
' gSubSetaDadosSessao and closes it in a Finally block.
Imports ZALVORO
Imports ZALVORO.CGpnGen

Public Class frmPesquisarEdital

   ''' <summary>
   ''' Builds the search filter from the form fields and replaces the grid contents with the service
   ''' result. A filter is sent only when it is filled, and its matching Specified flag is set with
   ''' it, following the .NET serialization convention that leaves out fields whose Specified flag
   ''' is False.
   ''' </summary>
   Private Sub PrLista1_BotaoLocalizarEnvia() Handles PrLista1.BotaoLocalizarEnvia

      Dim oEditalED As GpnEditalWS.editalED
      Dim oListaEdital As GpnEditalWS.editalED()
      Dim oPropriedadesLista As GpnEditalWS.propriedadesLista
      Dim oProxy As GpnEditalWS.GpnEditalRNImplClient = Nothing

      Try

         oProxy = New GpnEditalWS.GpnEditalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEdital"))
         gSubSetaDadosSessao(oProxy)

         oEditalED = New GpnEditalWS.editalED()
         oPropriedadesLista = New GpnEditalWS.propriedadesLista()

         ' The grid is cleared before any check, so a rejected filter or an empty result leaves it
         ' empty.
         PrLista1.LimpaLista()

         ' The origin system is mandatory. The constructor preselects index 0, so this fails only
         ' if that selection was cleared.
         If cmbSistemaOrigem.SelectedIndex >= 0 Then
            oEditalED.siglaSistema = CStr(cmbSistemaOrigem.Value)
         Else
            goGeral.FunGen.Aviso("Sistema de Origem deve ser informado.")
            Exit Sub
         End If

         ' An edital number is split by position: the first four characters go to anoEdital and
         ' everything from the fifth on goes to seqEdital. A seven-character entry therefore gives
         ' a four-character year part and a three-character sequence. Entries shorter than five
         ' characters after trimming, or with a blank leading part, are rejected.
         If Trim(txtNroEdital.Text) <> "" Then
            If txtNroEdital.Text.Trim.Length < 5 OrElse Trim(txtNroEdital.Text.Substring(0, 4)).Equals("") OrElse
               Trim(txtNroEdital.Text.Substring(3)).Equals("") Then
               goGeral.FunGen.Aviso("Nº Edital inválido.")
               Exit Sub
            End If
            oEditalED.anoEdital = Me.txtNroEdital.Text.Substring(0, 4)
            oEditalED.anoEditalSpecified = True
            oEditalED.seqEdital = Me.txtNroEdital.Text.Substring(4)
            oEditalED.seqEditalSpecified = True
         End If

         ' Index 0 is the blank tipoDocumentoED that the constructor inserts as the no-filter
         ' entry, hence the test is greater than 0 rather than at least 0.
         If cmbTipoDocumento.SelectedIndex > 0 Then
            oEditalED.nroIntTipoDoc = cmbTipoDocumento.SelectedItem.nroIntTipoDocumento()
            oEditalED.nroIntTipoDocSpecified = True
         End If

         ' With Atual checked, situacaoAtual is sent as True. With Período checked, it is sent as
         ' False, and a date range is added only when both dates are filled; otherwise no dates go
         ' out.
         If cmbSituacao.SelectedItem IsNot Nothing And Not CStr(cmbSituacao.Text.Trim) = "" Then
            oEditalED.codGddSituacEdital = CShort(cmbSituacao.Value)
            oEditalED.codGddSituacEditalSpecified = True
            If rbtnAtual.Checked Then
               oEditalED.situacaoAtual = True
            ElseIf rbtnPeriodo.Checked Then
               oEditalED.situacaoAtual = False
               If Not CStr(txtPeriodoInicial.Text.Trim()) = "" And Not CStr(txtPeriodoFinal.Text.Trim()) = "" Then
                  ' Dates are read through TextMask, the same value PrLista1_Valida parses.
                  oEditalED.dataInicio = txtPeriodoInicial.TextMask()
                  oEditalED.dataInicioSpecified = True
                  oEditalED.dataFim = txtPeriodoFinal.TextMask()
                  oEditalED.dataFimSpecified = True
               End If
            End If
            oEditalED.situacaoAtualSpecified = True
         End If

         ' An empty propriedadesLista is passed. A Nothing result is treated as no matches.
         oListaEdital = oProxy.pesquisaEdital(oEditalED, oPropriedadesLista)

         If oListaEdital IsNot Nothing Then
            Me.Cursor = Cursors.WaitCursor
            PrLista1.AddElemento(oListaEdital, True)
            PrLista1.BotaoImprimirEnable = True
            Me.Cursor = Cursors.Default
         Else
            goGeral.FunGen.Aviso("Nenhum registro encontrado.")
            PrLista1.BotaoImprimirEnable = False
         End If

         ' Refreshes menu enablement for the new list contents.
         Me.HabilitaBotoes()

      Catch ex As Exception
         ' Resets the cursor in case the failure happened while the wait cursor was showing.
         JalsaRia.CFunGen.TrataErro(ex)
         Me.Cursor = Cursors.Default
      Finally
         ' Runs even after the early Exit Sub returns above, so the proxy opened at the start is
         ' closed on every path.
         FechaCliente(oProxy)
      End Try


   End Sub

   ''' <summary>
   ''' Every check or uncheck of a row re-evaluates which menu actions fit the new selection.
   ''' </summary>
   Private Sub PrLista1_ItemCheckBoxChanged(ByVal sender As Object, ByVal e As JalsaRia.prLista.LinhaEventArgs) _
   Handles PrLista1.ItemCheckBoxChanged
      Try
         HabilitaBotoes()
      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
      End Try
   End Sub

   ''' <summary>
   ''' Dispatches grid menu commands by item name held in texto. The selection is read once up front
   ''' and handed to the action routines, except EnviarPublicacao, which reads it again itself.
   ''' </summary>
   Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick

      Dim lista As List(Of Integer)

      Dim frmEdital As frmEdital
      Dim objEditalED As GpnDocumentoArmazenadoWS.editalED
      Dim oProxy As GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient = Nothing
      Dim objPDF As GpnDocumentoArmazenadoWS.pdfED

      Try

         lista = LinhasSelecionadas()

         Select Case texto

            Case "btnConfirmar"
               Me.ConfirmarEditais(lista)

            Case "btnPublicar"
               Me.PublicarEditais(lista)

            Case "btnCancelar"
               Me.CancelarEditais(lista)

            Case "btnDetalhesPers"

               ' The details and document actions need exactly one checked row. With any other
               ' count the click does nothing, matching the enablement rules in HabilitaBotoes.
               If lista.Count = 1 Then
                  frmEdital = New frmEdital(PrLista1.ItemED(lista(0)))
                  frmEdital.Show()
               End If

            Case "btnDocumento"
               If lista.Count = 1 Then

                  ' The document service has its own editalED type, so the grid record is copied
                  ' into one through ClonarObjeto before the call.
                  objEditalED = New GpnDocumentoArmazenadoWS.editalED()
                  JalsaRia.CFunGen.ClonarObjeto(objEditalED, PrLista1.ItemED(lista(0)))

                  oProxy = New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
                  gSubSetaDadosSessao(oProxy)

                  objPDF = New GpnDocumentoArmazenadoWS.pdfED()

                  ' Situation 1 requests a generated preview. Any other situation requests the
                  ' stored document and passes whether the user holds the GPN DOC-PROCESSO IMP
                  ' permission.
                  If objEditalED.codGddSituacEdital = 1 Then
                     objPDF = oProxy.obtemPreviewEditalGerado(objEditalED)
                  Else
                     objPDF = oProxy.obtemDocumentoArmazenadoPorEdital(objEditalED,
                                                                    goGeral.PossuiPerm("GPN", "DOC-PROCESSO", "IMP"))
                  End If

                  If Not objPDF Is Nothing Then
                     ' AbrirArquivo receives the base64 content, codEditalFormatado and a temp
                     ' path built from nroIntEdital plus .pdf.
                     AbrirArquivo(objPDF.pdfBase64, objEditalED.codEditalFormatado, CGpnGen.PastaTemp() & objEditalED.nroIntEdital & ".pdf",
                                  False)
                  End If

               End If

            Case "btnEnviarPublicacao"
               Me.EnviarPublicacao()

         End Select

      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
      Finally
         ' oProxy is created only in the btnDocumento branch, so for every other command
         ' FechaCliente receives Nothing.
         FechaCliente(oProxy)
      End Try

   End Sub

   ''' <summary>
   ''' Publishes the checked editais, using one date and place collected once from
   ''' frmLocalPublicacao. Each selected edital in situation 2 needs a Yes to its own prompt, and a
   ''' single No aborts before any service call. The dialog is shown only after that. If it returns
   ''' Nothing, no dthPublicacao or a blank place, nothing is published and no message is shown.
   ''' </summary>
   Private Sub PublicarEditais(ByVal listaSelecionados As List(Of Integer))

      Dim listaEditais As GpnEditalWS.editalED()
      Dim editalED As GpnEditalWS.editalED
      Dim oProxy As GpnEditalWS.GpnEditalRNImplClient = Nothing
      Dim frmLocal As frmLocalPublicacao
      Dim editalPublicacao As GpnEditalWS.editalED

      Try

         ReDim listaEditais(listaSelecionados.Count)

         For i As Integer = 0 To listaSelecionados.Count - 1
            editalED = CType(PrLista1.ItemED(listaSelecionados(i)), GpnEditalWS.editalED)
            If editalED.codGddSituacEdital = 2 Then
               If MsgBox("Edital " & editalED.anoEdital & "/" & editalED.seqEdital & " enviado para publicação ?",
                         MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Nothing) = MsgBoxResult.Yes Then

               Else
                  Exit Sub
               End If
            End If
            listaEditais(i) = editalED
         Next

         frmLocal = New frmLocalPublicacao()
         editalPublicacao = frmLocal.CarregaForm()

         If Not editalPublicacao Is Nothing AndAlso editalPublicacao.dthPublicacaoSpecified AndAlso Not editalPublicacao.localPublicacao.Trim = String.Empty Then

            oProxy = New GpnEditalWS.GpnEditalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEdital"))
            gSubSetaDadosSessao(oProxy)

            Me.Cursor = Cursors.WaitCursor

            ' Calls run one edital at a time. If one fails, the earlier ones are already published
            ' and updated in the grid, the later ones are untouched, and the error goes to
            ' TrataErro.
            For i = 0 To listaSelecionados.Count - 1

               editalED = CType(PrLista1.ItemED(listaSelecionados(i)), GpnEditalWS.editalED)

               editalED.dthPublicacaoSpecified = True
               editalED.dthPublicacao = editalPublicacao.dthPublicacao
               editalED.localPublicacao = editalPublicacao.localPublicacao()
               ' The returned record replaces the grid row so the row reflects the server's
               ' updated state.
               editalED = oProxy.publicaEdital(editalED)
               PrLista1.AtualizaElemento(editalED, listaSelecionados(i), True)

            Next

            PrLista1.LimparSelecaoLinhas()

            Me.Cursor = Cursors.Default

            Call goGeral.FunGen.Aviso(IIf(
               listaSelecionados.Count > 1,
               "Editais Publicados com Sucesso.",
               "Edital Publicado com Sucesso."))

         End If

      Catch ex As Exception
         Me.Cursor = Cursors.Default
         JalsaRia.CFunGen.TrataErro(ex)
      Finally
         FechaCliente(oProxy)
      End Try

   End Sub

   ''' <summary>
   ''' Returns the zero-based indices of the checked rows in grid order. ContaItensChecados skips
   ''' the scan and yields an empty list when nothing is checked. Callers use these indices with
   ''' both ItemED and AtualizaElemento, so they match rows only while the grid is not reloaded.
   ''' </summary>
   Private Function LinhasSelecionadas() As List(Of Integer)

      Dim lista As List(Of Integer)

      lista = New List(Of Integer)

      If PrLista1.ContaItensChecados() > 0 Then
         For i = 0 To PrLista1.ContaItens() - 1
            If PrLista1.ItemChecked(i) Then
               lista.Add(i)
            End If
         Next
      End If

      Return lista

   End Function

   ''' <summary>
   ''' Sets each row-action menu item's Enabled from the selection: one flag per situation code
   ''' found among the checked rows, then rules over those flags. Codes outside 1 to 5 set no flag.
   ''' With nothing checked every item ends disabled, since each rule requires at least one row.
   ''' </summary>
   Private Sub HabilitaBotoes()

      Dim lista As List(Of Integer)
      Dim editalED As GpnEditalWS.editalED

      Dim aberto As Boolean
      Dim enviado As Boolean
      Dim confirmado As Boolean
      Dim cancelado As Boolean
      Dim publicado As Boolean

      Try

         lista = LinhasSelecionadas()

         aberto = False
         enviado = False
         confirmado = False
         cancelado = False
         publicado = False

         For i = 0 To lista.Count - 1

            editalED = CType(PrLista1.ItemED(lista(i)), GpnEditalWS.editalED)

            Select Case editalED.codGddSituacEdital

               Case 1 'Aberto
                  aberto = True
               Case 2 'Enviado para Publicação
                  enviado = True
               Case 3 'Confirmado
                  confirmado = True
               Case 4 'Cancelado
                  cancelado = True
               Case 5 'Publicado
                  publicado = True
            End Select

         Next

         PrLista1.ItemMenu("btnDetalhesPers").Enabled = lista.Count = 1

         ' Publishing needs every checked row in situation 2 or 5. One row in 2 plus one in 5
         ' enables it; adding any row in 1, 3 or 4 disables it.
         PrLista1.ItemMenu("btnPublicar").Enabled = lista.Count > 0 AndAlso (publicado OrElse enviado) _
            AndAlso (Not aberto AndAlso Not confirmado AndAlso Not cancelado)

         ' Document viewing needs one row that either is not in situation 4 or has dthConfirmacao
         ' set.
         PrLista1.ItemMenu("btnDocumento").Enabled =
            lista.Count = 1 AndAlso
            (Not CType(PrLista1.ItemED(lista(0)), GpnEditalWS.editalED).codGddSituacEdital = 4 OrElse
             CType(PrLista1.ItemED(lista(0)), GpnEditalWS.editalED).dthConfirmacao <> Nothing)

         PrLista1.ItemMenu("btnEnviarPublicacao").Enabled = lista.Count > 0 AndAlso (enviado OrElse publicado) _
            AndAlso (Not aberto AndAlso Not confirmado AndAlso Not cancelado)

         ' Cancelling is blocked by any row in 3 or 4, and it needs at least one row in 1, 2 or 5.
         PrLista1.ItemMenu("btnCancelar").Enabled = lista.Count > 0 AndAlso
                                                    Not cancelado AndAlso
                                                    Not confirmado AndAlso
                                                    (aberto OrElse enviado OrElse publicado)

         ' Confirming requires every flagged row to be in situation 1. Rows with codes outside 1
         ' to 5 don't block it.
         PrLista1.ItemMenu("btnConfirmar").Enabled =
            lista.Count > 0 AndAlso
            aberto AndAlso
            Not enviado AndAlso
            Not confirmado AndAlso
            Not cancelado AndAlso
            Not publicado
      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
      End Try

   End Sub

   ''' <summary>
   ''' Checks the situation filters only when a situation is chosen. Setting validou False rejects
   ''' the search. Having both radios unchecked, an unparsable date, a start after the end or a span
   ''' above 180 days each stop at the first failure. For example, dates 181 days apart fail and
   ''' dates 180 days apart pass. Without a situation no date check runs, which matches the search
   ''' handler, since it reads dates only in that case.
   ''' </summary>
   Private Sub PrLista1_Valida(ByRef validou As Boolean) Handles PrLista1.Valida

      Dim dt As DateTime

      Try

         If cmbSituacao.SelectedItem IsNot Nothing And Not CStr(cmbSituacao.Text.Trim) = "" Then
            If Not rbtnAtual.Checked And Not rbtnPeriodo.Checked Then
               goGeral.FunGen.Aviso("Selecione Atual ou Período.")
               validou = False
               Exit Sub
            End If
            ' Each date is checked only when filled. A single date passes here and is then dropped
            ' by the search handler, which needs both.
            If Not Trim(txtPeriodoInicial.Text).Equals("") Then
               If Not Date.TryParse(CStr(txtPeriodoInicial.TextMask), dt) Then
                  goGeral.FunGen.Aviso("Período inicial deve ser válido.")
                  validou = False
                  Exit Sub
               End If
            End If
            If Not Trim(txtPeriodoFinal.Text).Equals("") Then
               If Not Date.TryParse(CStr(txtPeriodoFinal.TextMask), dt) Then
                  goGeral.FunGen.Aviso("Período final deve ser válido.")
                  validou = False
                  Exit Sub
               End If
            End If
            If Not Trim(txtPeriodoFinal.Text).Equals("") And Not Trim(txtPeriodoInicial.Text).Equals("") Then
               ' Equal dates pass; only a start strictly later than the end is rejected.
               If Date.Compare(Date.Parse(txtPeriodoInicial.TextMask), Date.Parse(txtPeriodoFinal.TextMask)) > 0 Then
                  goGeral.FunGen.TrataErro("Período inicial deve ser menor que Período final.")
                  validou = False
                  Exit Sub
               End If
               If DateDiff(DateInterval.Day, Date.Parse(txtPeriodoInicial.TextMask), Date.Parse(txtPeriodoFinal.TextMask)) > 180 Then
                  goGeral.FunGen.Aviso("A diferença de dias entre as datas deve ser menor ou igual a 180.")
                  validou = False
                  Exit Sub
               End If
            End If
         End If

      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
         ' Any exception also rejects the search.
         validou = False
      End Try

   End Sub

   ''' <summary>
   ''' Loads the document types flagged for edital (indEdital S) into cmbTipoDocumento, with a blank
   ''' entry at index 0 meaning no filter. Fills the situation combo from the GPNSITUACAOEDITAL
   ''' domain and ties a permission to each menu item. The radios and date boxes start disabled;
   ''' cmbSituacao_SelectedIndexChanged enables them.
   ''' </summary>
   Public Sub New()

      InitializeComponent()

      Dim oProxy As GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient = Nothing
      Dim oListaTipoDocumento As GpnTipoDocumentoWS.tipoDocumentoED()
      Dim oTipoDocumentoED As GpnTipoDocumentoWS.tipoDocumentoED
      Dim oPropriedadesLista As GpnTipoDocumentoWS.propriedadesLista

      Try

         oProxy = New GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
         gSubSetaDadosSessao(oProxy)

         oTipoDocumentoED = New GpnTipoDocumentoWS.tipoDocumentoED()
         oPropriedadesLista = New GpnTipoDocumentoWS.propriedadesLista()

         oTipoDocumentoED.indEdital = "S"

         PrLista1.SetTrataBD(goTrataBD)

         oListaTipoDocumento = oProxy.listaTipoDocumentoEdital(oTipoDocumentoED)

         ' If the service returns Nothing, the combo stays empty and the search handler's
         ' greater-than-0 check never applies a type filter.
         If oListaTipoDocumento IsNot Nothing Then

            Me.cmbTipoDocumento.AddItem(oListaTipoDocumento)
            Me.cmbTipoDocumento.DisplayMember = "Descricao"
            Me.cmbTipoDocumento.ValueMember = "nroIntTipoDocumento"
            Me.cmbTipoDocumento.AddItem(New GpnTipoDocumentoWS.tipoDocumentoED(), 0)

         End If

         txtPeriodoFinal.Enabled = False
         txtPeriodoInicial.Enabled = False
         rbtnAtual.Enabled = False
         rbtnPeriodo.Enabled = False

         Me.cmbSistemaOrigem.SelectedIndex = 0

         goGeral.TrataBD.MontaComboDominio(cmbSituacao, "GPNSITUACAOEDITAL", False, True)

         Me.PrLista1.BotaoImprimirEnable = False

         ' Each menu item is tied to a GPN EDITAL transaction code. These item names must match
         ' the ones HabilitaBotoes and PrLista1_MenuClick use.
         PrLista1.ItemMenu("btnConfirmar").SetaPermissao(New JalsaRia.CPermTrans("GPN", "EDITAL", "CON"))
         PrLista1.ItemMenu("btnEnviarPublicacao").SetaPermissao(New JalsaRia.CPermTrans("GPN", "EDITAL", "EAP"))
         PrLista1.ItemMenu("btnPublicar").SetaPermissao(New JalsaRia.CPermTrans("GPN", "EDITAL", "PUB"))
         PrLista1.ItemMenu("btnCancelar").SetaPermissao(New JalsaRia.CPermTrans("GPN", "EDITAL", "CAN"))
         PrLista1.ItemMenu("btnDetalhesPers").SetaPermissao(New JalsaRia.CPermTrans("GPN", "EDITAL", "C"))
         PrLista1.ItemMenu("btnDocumento").SetaPermissao(New JalsaRia.CPermTrans("GPN", "EDITAL", "VIS"))

         ' Runs with an empty grid, so every row action starts disabled.
         Me.HabilitaBotoes()

         PrLista1.SetTrataBD(goTrataBD)

      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
      Finally
         FechaCliente(oProxy)
      End Try

   End Sub

   ''' <summary>
   ''' Choosing a situation enables both radios and defaults to Atual; clearing it disables and
   ''' unchecks them. Unchecking rbtnPeriodo raises its CheckedChanged handler, which also disables
   ''' and blanks the date boxes.
   ''' </summary>
   Private Sub cmbSituacao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSituacao.SelectedIndexChanged

      Try
         If cmbSituacao.SelectedItem IsNot Nothing And Not CStr(cmbSituacao.Text.Trim) = "" Then
            rbtnAtual.Enabled = True
            rbtnAtual.Checked = True
            rbtnPeriodo.Enabled = True
         Else
            txtPeriodoFinal.Enabled = False
            txtPeriodoInicial.Enabled = False
            rbtnAtual.Enabled = False
            rbtnPeriodo.Enabled = False
            rbtnAtual.Checked = False
            rbtnPeriodo.Checked = False
         End If
      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
      End Try
   End Sub

   ''' <summary>
   ''' Dates are editable only while Período is checked. Leaving it blanks them; otherwise
   ''' PrLista1_Valida would still parse leftover text under Atual.
   ''' </summary>
   Private Sub rbtnPeriodo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPeriodo.CheckedChanged

      Try
         If rbtnPeriodo.Checked Then
            txtPeriodoFinal.Enabled = True
            txtPeriodoInicial.Enabled = True
         Else
            txtPeriodoFinal.Enabled = False
            txtPeriodoInicial.Enabled = False
            txtPeriodoFinal.Text = ""
            txtPeriodoInicial.Text = ""
         End If
      Catch ex As Exception
         JalsaRia.CFunGen.TrataErro(ex)
      End Try
   End Sub

   ''' <summary>
   ''' Asks once for an observation through frmObsCancelaNotificacao and applies it to every checked
   ''' edital. Nothing or an empty string aborts silently, with no service call. Calls run per
   ''' edital, so a failure midway leaves the earlier ones cancelled and updated in the grid.
   ''' </summary>
   Private Sub CancelarEditais(ByVal listaSelecionados As List(Of Integer))

      Dim frmObsCancelaEdital As frmObsCancelaNotificacao
      Dim observacao As String
      Dim editalED As GpnEditalWS.editalED
      Dim oProxy As GpnEditalWS.GpnEditalRNImplClient = Nothing

      Try

         frmObsCancelaEdital = New frmObsCancelaNotificacao()
         observacao = frmObsCancelaEdital.CarregaForm()

         If Not String.IsNullOrEmpty(observacao) Then

            oProxy = New GpnEditalWS.GpnEditalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEdital"))
            gSubSetaDadosSessao(oProxy)

            Me.Cursor = Cursors.WaitCursor

            For i = 0 To listaSelecionados.Count - 1

               editalED = CType(PrLista1.ItemED(listaSelecionados(i)), GpnEditalWS.editalED)

               editalED.observacao = observacao

               editalED = oProxy.cancelaEdital(editalED)

               PrLista1.AtualizaElemento(editalED, listaSelecionados(i), True)

            Next

            PrLista1.LimparSelecaoLinhas()

            Me.Cursor = Cursors.Default

            Call goGeral.FunGen.Aviso(IIf(
               listaSelecionados.Count > 1,
               "Editais Cancelados com Sucesso.",
               "Edital Cancelado com Sucesso."))
         End If

      Catch ex As Exception
         Me.Cursor = Cursors.Default
         JalsaRia.CFunGen.TrataErro(ex)
      Finally
         FechaCliente(oProxy)
      End Try

   End Sub

   ''' <summary>
   ''' Confirms each checked edital without a prompt and replaces each grid row with the record the
   ''' server returns. If one call fails, the loop stops and earlier confirmations stay in place.
   ''' </summary>
   Private Sub ConfirmarEditais(ByVal listaSelecionados As List(Of Integer))

      Dim oProxy As GpnEditalWS.GpnEditalRNImplClient = Nothing
      Dim editalED As GpnEditalWS.editalED

      Try

         oProxy = New GpnEditalWS.GpnEditalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEdital"))
         gSubSetaDadosSessao(oProxy)

         Me.Cursor = Cursors.WaitCursor

         For i = 0 To listaSelecionados.Count - 1

            editalED = oProxy.confirmaEdital(CType(PrLista1.ItemED(listaSelecionados(i)), GpnEditalWS.editalED))
            PrLista1.AtualizaElemento(editalED, listaSelecionados(i), True)

         Next

         PrLista1.LimparSelecaoLinhas()

         Me.Cursor = Cursors.Default

         Call goGeral.FunGen.Aviso(IIf(
            listaSelecionados.Count > 1,
            "Editais Confirmados com Sucesso.",
            "Edital Confirmado com Sucesso."))

      Catch ex As Exception
         Me.Cursor = Cursors.Default
         JalsaRia.CFunGen.TrataErro(ex)
      Finally
         FechaCliente(oProxy)
      End Try

   End Sub

   ''' <summary>
   ''' Builds a text publication file for each checked edital and sends them to the service grouped
   ''' by clientePublicacao. Runs in three passes: validate situations and confirm resends, build
   ''' each file, then group and send. Exceptions are rethrown wrapped, so PrLista1_MenuClick's
   ''' handler reports them.
   ''' </summary>
   Private Sub EnviarPublicacao()

      Dim listaSelecionados As List(Of Integer)
      Dim listaEditais As System.Text.StringBuilder
      Dim listaEditaisED As List(Of GpnEditalWS.editalED)
      Dim listaEditaisConteudoED As List(Of GpnEditalWS.editalED)
      Dim editalED As GpnEditalWS.editalED
      Dim editalArqPublicacadoED As GpnEditalWS.editalArqPublicacaoED
      Dim oProxy As GpnEditalWS.GpnEditalRNImplClient = Nothing
      Dim listaEditaisParaEnviar As List(Of GpnEditalWS.editalED)

      Try

         listaSelecionados = LinhasSelecionadas()

         If listaSelecionados.Count > 0 Then

            oProxy = New GpnEditalWS.GpnEditalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEdital"))
            gSubSetaDadosSessao(oProxy)

            listaEditais = New System.Text.StringBuilder()

            ' Any row outside situations 2 and 5 aborts the whole send before any file is built.
            ' Rows already in 5 are collected, each on its own line, for a resend prompt, and
            ' answering No aborts everything.
            For i As Integer = 0 To listaSelecionados.Count - 1
               editalED = CType(PrLista1.ItemED(listaSelecionados(i)), GpnEditalWS.editalED)
               If editalED.codGddSituacEdital <> 2 And editalED.codGddSituacEdital <> 5 Then
                  Call goGeral.FunGen.Aviso("Situação inválida.")
                  Exit Sub
               End If
               If editalED.codGddSituacEdital = 5 Then '-> Já Publicado
                  listaEditais.AppendLine()
                  listaEditais.Append(editalED.codEditalFormatado)
               End If
            Next

            If listaEditais.Length > 0 Then
               If MsgBox("Confirma reenvio dos editais?" & vbCrLf & listaEditais.ToString(), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Nothing) = MsgBoxResult.Yes Then

               Else
                  Exit Sub
               End If
            End If

            listaEditaisConteudoED = New List(Of GpnEditalWS.editalED)()
            listaEditaisParaEnviar = New List(Of GpnEditalWS.editalED)()

            For i As Integer = 0 To listaSelecionados.Count - 1
               editalED = CType(PrLista1.ItemED(listaSelecionados(i)), GpnEditalWS.editalED)
               Dim sCabecalho As String()
               Dim sCorpo As String
               Dim sRodape As String()
               Dim sArqTxt As String
               Dim sNome As String

               sNome = CStr(editalED.tipoDocumentoED.sigla) & editalED.seqEdital & "_" & editalED.anoEdital
               sArqTxt = CGpnGen.PastaTemp() & sNome & ".txt"

               ' Header, body and footer are requested with the grid record.
               ' consultaDetalhesEdital then replaces editalED with the detailed record, whose
               ' processoPenalidadeLista CriaTXTEdital reads for its rows.
               sCabecalho = oProxy.montaCabecalho(editalED)
               sCorpo = oProxy.montaCorpo(editalED)
               sRodape = oProxy.montaRodape(editalED)
               editalED = oProxy.consultaDetalhesEdital(editalED)
               CriaTXTEdital(editalED, sCorpo, sCabecalho, sRodape, sArqTxt)

               ' The file content travels as base64 in arquivoPublicacao, and the temp file is
               ' deleted right after the conversion.
               editalED.arquivoPublicacao = JalsaRia.CFunGen.ConvertFileToBase64(sArqTxt)
               System.IO.File.Delete(sArqTxt)

               ' The same object goes into both lists. One is sorted for grouping; the other keeps
               ' selection order so each record can be mapped back to its row.
               listaEditaisConteudoED.Add(editalED)
               listaEditaisParaEnviar.Add(editalED)

            Next

            editalArqPublicacadoED = New GpnEditalWS.editalArqPublicacaoED()
            listaEditaisED = New List(Of GpnEditalWS.editalED)

            ' Sorting places equal clientePublicacao values next to each other, which the grouping
            ' loop below relies on.
            listaEditaisConteudoED.Sort(New SortByClientePublicacao)

            ' Runs one step past the last index to flush the final group. For clients A, A, B:
            ' step 0 starts [e0], step 1 adds e1, step 2 sees a change, sends A with [e0, e1] and
            ' starts [e2], and step 3 equals Count and sends B with [e2]. So
            ' enviaArquivoPublicacao is called once per distinct client.
            For i = 0 To listaEditaisConteudoED.Count
               If i > 0 Then
                  If i = listaEditaisConteudoED.Count Then
                     editalArqPublicacadoED.clientePublicacao = listaEditaisConteudoED(i - 1).clientePublicacao
                     editalArqPublicacadoED.editais = listaEditaisED.ToArray()
                     oProxy.enviaArquivoPublicacao(editalArqPublicacadoED)
                  ElseIf listaEditaisConteudoED(i - 1).clientePublicacao = listaEditaisConteudoED(i).clientePublicacao Then
                     listaEditaisED.Add(listaEditaisConteudoED(i))
                  Else
                     editalArqPublicacadoED.clientePublicacao = listaEditaisConteudoED(i - 1).clientePublicacao
                     editalArqPublicacadoED.editais = listaEditaisED.ToArray()
                     oProxy.enviaArquivoPublicacao(editalArqPublicacadoED)
                     editalArqPublicacadoED = New GpnEditalWS.editalArqPublicacaoED
                     listaEditaisED = New List(Of GpnEditalWS.editalED)
                     listaEditaisED.Add(listaEditaisConteudoED(i))
                  End If
               Else
                  listaEditaisED.Add(listaEditaisConteudoED(i))
               End If
            Next

            ' A sorted record's position in the unsorted list is its selection position, and
            ' listaSelecionados turns that into a grid row. With rows 3 and 7 checked for clients
            ' B and A, sorted item 0 is A, found at index 1, so it updates row 7.
            For i = 0 To listaEditaisParaEnviar.Count - 1
               PrLista1.AtualizaElemento(listaEditaisConteudoED(i), listaSelecionados(listaEditaisParaEnviar.IndexOf(listaEditaisConteudoED(i))), False)
            Next
            PrLista1.LimparSelecaoLinhas()
            goGeral.FunGen.Aviso("Edital(is) enviado(s) com sucesso.")
         Else
            goGeral.FunGen.Aviso("Selecionar Edital")
         End If
      Catch ex As Exception
         ' Wraps the error and rethrows it for the caller to report.
         Throw New Exception(ex.Message, ex)
      Finally
         FechaCliente(oProxy)
      End Try
   End Sub

   ''' <summary>
   ''' Writes a fixed-width listing of the edital's processes followed by footer lines. Columns are
   ''' 41, 13 and 11 characters wide. The CNH and third headings are right-aligned while the data is
   ''' left-aligned. PadRight never truncates, so a 45-character name pushes the rest of its line
   ''' four columns to the right.
   ''' </summary>
   Private Sub CriaTXT(ByVal editalED As GpnEditalWS.editalED, ByVal sRodape As String(), ByVal sArqPath As String)
      Try
         Dim processosED As GpnEditalWS.processoPenalidadeED() = editalED.processoPenalidadeLista
         Dim sLinha As String
         Dim sCabecalho = "Nome do Condutor"
         Dim sHeader As String = sCabecalho.PadRight(41, CChar(" "))

         sCabecalho = "Nº da CNH"
         sHeader &= sCabecalho.PadLeft(13, CChar(" "))

         ' The four recurso siglas switch the third column to the recurso protocol number; every
         ' other type lists codProcessoPenalidade. The same test is repeated for each row below,
         ' so both copies must change together.
         If editalED.tipoDocumentoED.sigla = "EditRecJari" Or editalED.tipoDocumentoED.sigla = "EditRecCetran" _
            Or editalED.tipoDocumentoED.sigla = "EditRecJarPcdd" Or editalED.tipoDocumentoED.sigla = "EditRecCetPcdd" Then
            sCabecalho = "Nº Recurso"
            sHeader &= sCabecalho.PadLeft(11, CChar(" "))
         Else
            sCabecalho = "Processo"
            sHeader &= sCabecalho.PadLeft(11, CChar(" "))
         End If

         Using sw As New IO.StreamWriter(sArqPath)
            sw.WriteLine(sHeader)

            For i = 0 To processosED.Length - 1
               sCabecalho = processosED(i).nomeCondutor.PadRight(41, CChar(" "))
               sCabecalho &= processosED(i).cnhRegistroKgid251.ToString().PadRight(13, CChar(" "))
               If editalED.tipoDocumentoED.sigla = "EditRecJari" Or editalED.tipoDocumentoED.sigla = "EditRecCetran" _
                  Or editalED.tipoDocumentoED.sigla = "EditRecJarPcdd" Or editalED.tipoDocumentoED.sigla = "EditRecCetPcdd" Then
                  sCabecalho &= processosED(i).nroProtocoloGpdFormatado.ToString().PadRight(11, CChar(" "))
               Else
                  sCabecalho &= processosED(i).codProcessoPenalidade.ToString().PadRight(11, CChar(" "))
               End If
               sw.WriteLine(sCabecalho)
            Next

            ' sRodape needs at least two entries. The first is written as one line; the second is
            ' split on line feeds into separate lines, each indented by two tabs.
            sCabecalho = ControlChars.Tab & ControlChars.Tab & sRodape(0)
            sw.WriteLine(sCabecalho)

            For Each sLinha In sRodape(1).Split(New Char() {ControlChars.Lf})
               sCabecalho = ControlChars.Tab & ControlChars.Tab & sLinha
               sw.WriteLine(sCabecalho)
            Next
         End Using
      Catch ex As Exception
         Throw New Exception(ex.Message, ex)
      End Try
   End Sub

   ''' <summary>
   ''' Uses the same column layout as CriaTXT, preceded by a title block and the service-built body.
   ''' sCabecalho needs at least three entries and sRodape at least two.
   ''' </summary>
   Private Sub CriaTXTEdital(ByVal editalED As GpnEditalWS.editalED, ByVal sCorpo As String, ByVal sCabecalho As String(), ByVal sRodape As String(), ByVal sArqPath As String)
      Try
         Dim processosED As GpnEditalWS.processoPenalidadeED() = editalED.processoPenalidadeLista
         Dim sLinha As String
         ' The first title entry is always written. The second, when present, joins it after a
         ' space, and the third follows on its own line.
         Dim sTextoAuxiliar As String = sCabecalho(0)

         If Not sCabecalho(1) = "" Then
            sTextoAuxiliar &= " " & sCabecalho(1) & vbCrLf
         End If
         If Not sCabecalho(2) = "" Then
            sTextoAuxiliar &= sCabecalho(2) & vbCrLf
         End If

         Dim sCabecalhoConteudo = "Nome do Condutor"
         Dim sHeader As String = sCabecalhoConteudo.PadRight(41, CChar(" "))

         sCabecalhoConteudo = "Nº da CNH"
         sHeader &= sCabecalhoConteudo.PadLeft(13, CChar(" "))

         If editalED.tipoDocumentoED.sigla = "EditRecJari" Or editalED.tipoDocumentoED.sigla = "EditRecCetran" _
            Or editalED.tipoDocumentoED.sigla = "EditRecJarPcdd" Or editalED.tipoDocumentoED.sigla = "EditRecCetPcdd" Then
            sCabecalhoConteudo = "Nº Recurso"
            sHeader &= sCabecalhoConteudo.PadLeft(11, CChar(" "))
         Else
            sCabecalhoConteudo = "Processo"
            sHeader &= sCabecalhoConteudo.PadLeft(11, CChar(" "))
         End If

         Using sw As New IO.StreamWriter(sArqPath)
            sw.WriteLine(sTextoAuxiliar)
            ' A ten-space indent is added after every body line break and before the first line,
            ' so the whole body is indented by ten spaces.
            sCorpo = sCorpo.Replace(vbCrLf, vbCrLf & "          ")
            sw.WriteLine(vbCrLf & "          " & sCorpo)
            sw.WriteLine("")
            sw.WriteLine(sHeader)

            For i = 0 To processosED.Length - 1
               sCabecalhoConteudo = processosED(i).nomeCondutor.PadRight(41, CChar(" "))
               sCabecalhoConteudo &= processosED(i).cnhRegistroKgid251.ToString().PadRight(13, CChar(" "))
               If editalED.tipoDocumentoED.sigla = "EditRecJari" Or editalED.tipoDocumentoED.sigla = "EditRecCetran" _
                  Or editalED.tipoDocumentoED.sigla = "EditRecJarPcdd" Or editalED.tipoDocumentoED.sigla = "EditRecCetPcdd" Then
                  sCabecalhoConteudo &= processosED(i).nroProtocoloGpdFormatado.ToString().PadRight(11, CChar(" "))
               Else
                  sCabecalhoConteudo &= processosED(i).codProcessoPenalidade.ToString().PadRight(11, CChar(" "))
               End If
               sw.WriteLine(sCabecalhoConteudo)
            Next

            ' Footer lines here are indented by sixteen spaces, not the tabs CriaTXT uses.
            sCabecalhoConteudo = "                " & sRodape(0)
            sw.WriteLine(sCabecalhoConteudo)

            For Each sLinha In sRodape(1).Split(New Char() {ControlChars.Lf})
               sCabecalhoConteudo = "                " & sLinha
               sw.WriteLine(sCabecalhoConteudo)
            Next
         End Using
      Catch ex As Exception
         Throw New Exception(ex.Message, ex)
      End Try
   End Sub

   Private Sub CriaRTF(ByVal sCorpo As String, ByVal sCabecalho As String(), ByVal sArqPath As String)

      Dim sab As String
      Dim sTitulo As String
      Dim r As System.Windows.Forms.RichTextBox

      Try

         sab = "#TXT#{\rtf1\ansi\ansicpg1252\deff0\deflang1046\deflangfe1046\deftab709{\fonttbl{\f0\fswiss\fprq2\fcharset0 Arial;}}{\*\generator Msftedit 5.41.21.2508;}\paperh15840\paperw12240\margl1800\margr3360\margt1440\margb1440\viewkind4\uc1\pard\qc\b\f0\fs16 @TITULO@ \par\pard\fi709\qj\b0 @CORPO_TEXTO@ \par }"
         sTitulo = sCabecalho(0) & " \par "

         If Not sCabecalho(1) = "" Then
            sTitulo &= " \pard\qc\lang1046\b\f0\fs16 " & sCabecalho(1) & " \par "
         End If
         If Not sCabecalho(2) = "" Then
            sTitulo &= " \pard\qc\lang1046\b\f0\fs16 " & sCabecalho(2)
         End If

         ' Accented characters become RTF escapes before the text goes into the template. The
         ' body's line feeds then become paragraph breaks that restart the same justified,
         ' indented paragraph format.
         Call subTirarAcentosRTF(sCorpo)
         Call subTirarAcentosRTF(sTitulo)

         sCorpo = sCorpo.Replace(vbLf, " \par \pard\fi709\qj\b0 ")

         sab = sab.Replace("@TITULO@", sTitulo)
         sab = sab.Replace("@CORPO_TEXTO@", sCorpo)

         ' The RichTextBox only carries the string through its Text property. The #TXT# marker is
         ' stripped before writing, so the file starts at the rtf1 group.
         r = New System.Windows.Forms.RichTextBox
         r.Text = sab
         r.Text = r.Text.Replace("#TXT#", "")

         Using sw As New IO.StreamWriter(sArqPath)
            sw.WriteLine(r.Text)
         End Using

      Catch ex As Exception
         Throw New Exception(ex.Message, ex)
      End Try


   End Sub

   ''' <summary>
   ''' Replaces each listed accented character in the ByRef string with an RTF hex escape for the
   ''' cp1252 code page the template declares. ¿ and § are removed, and any character not listed
   ''' passes through unchanged.
   ''' </summary>
   Private Sub subTirarAcentosRTF(ByRef sRTF As String)
      sRTF = Replace(sRTF, "°", "\'ba")
      sRTF = Replace(sRTF, "º", "\'ba")
      sRTF = Replace(sRTF, "à", "\'e0")
      sRTF = Replace(sRTF, "á", "\'e1")
      sRTF = Replace(sRTF, "â", "\'e2")
      sRTF = Replace(sRTF, "ã", "\'e3")
      sRTF = Replace(sRTF, "é", "\'e9")
      sRTF = Replace(sRTF, "ê", "\'ea")
      sRTF = Replace(sRTF, "í", "\'ed")
      sRTF = Replace(sRTF, "ó", "\'f3")
      sRTF = Replace(sRTF, "ô", "\'f4")
      sRTF = Replace(sRTF, "õ", "\'f5")
      sRTF = Replace(sRTF, "ú", "\'fa")
      sRTF = Replace(sRTF, "ü", "\'fc")
      sRTF = Replace(sRTF, "ç", "\'e7")
      sRTF = Replace(sRTF, "À", "\'c0")
      sRTF = Replace(sRTF, "Á", "\'c1")
      sRTF = Replace(sRTF, "Â", "\'c2")
      sRTF = Replace(sRTF, "Ã", "\'c3")
      sRTF = Replace(sRTF, "É", "\'c9")
      sRTF = Replace(sRTF, "Ê", "\'ca")
      sRTF = Replace(sRTF, "Í", "\'cd")
      sRTF = Replace(sRTF, "Ó", "\'d3")
      sRTF = Replace(sRTF, "Ô", "\'d4")
      sRTF = Replace(sRTF, "Õ", "\'d5")
      sRTF = Replace(sRTF, "Ú", "\'da")
      sRTF = Replace(sRTF, "Ü", "\'dc")
      sRTF = Replace(sRTF, "Ç", "\'c7")
      sRTF = Replace(sRTF, "ª", "\'aa")
      sRTF = Replace(sRTF, "¿", "")
      sRTF = Replace(sRTF, "§", "")
   End Sub

   ''' <summary>
   ''' Orders editais by clientePublicacao through its CompareTo, so EnviarPublicacao can send each
   ''' client's editais as one contiguous group.
   ''' </summary>
   Private Class SortByClientePublicacao
      Implements IComparer(Of GpnEditalWS.editalED)

      Public Function Compare(ByVal x As GpnEditalWS.editalED, ByVal y As GpnEditalWS.editalED) As Integer _
         Implements IComparer(Of GpnEditalWS.editalED).Compare
         Return x.clientePublicacao.CompareTo(y.clientePublicacao)
      End Function
   End Class
End Class
