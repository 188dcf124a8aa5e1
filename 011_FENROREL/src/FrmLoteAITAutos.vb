' A Windows form that fetches a lote of autos from the talonário SOAP service by its internal
' number and shows its header data plus one grid row per auto. The constructor stores the screen
' mode, builds a key-only loteAutoED and creates the client, then MontaTela queries the service,
' swaps in the returned lote, adapts the controls to the mode and fills the labels (MontaInfoLote)
' and the grid (CarregarLista). Grid menu actions open other dialogs and refresh the affected row
' through AtualizarLinha. In Analise mode closing the form calls fechaLoteAuto; in Editar mode
' cmdSalvar sends the observation through editaLoteAuto.
Imports JalsaRia.CFunGen
Imports PRINFRASTR.Util.Relatorios
Imports PRINFRASTR.Servidor.Permissoes
Imports PRINFRASTR.Framework
Imports PRINFRASTR.Controls.Listas
Imports FENROREL.SitTalonarioWS

Public Class FrmLoteAITAutos

  ''' <summary>
  ''' Starts as a request holding only the lote number; after MontaTela it is the object returned by
  ''' the service, which every later method reads and which save and close send back.
  ''' </summary>
  Private mLoteED As loteAutoED
  ''' <summary>
  ''' Row index captured after a dialog changes an auto, used to move the selection one row down.
  ''' </summary>
  Private mLinhaSelecionada As Integer
  Private mTalonarioRN As TalonarioSoapClient
  ''' <summary>
  ''' Fixed at construction; it decides control visibility in MontaTela and whether closing the form
  ''' calls fechaLoteAuto.
  ''' </summary>
  Private mTipoTela As TipoTela
  Public Enum TipoTela As Integer
    Analise = 1
    Detalhes = 2
    Editar = 3
  End Enum

  ''' <summary>
  ''' Any failure while building the screen, including a lote that is not found, is rethrown
  ''' wrapped, so the caller gets an exception instead of an empty form.
  ''' </summary>
  Public Sub New( _
    ByVal nroIntLote As Integer, _
    ByVal tpTela As TipoTela _
  )
    ' Esta chamada é exigida pelo designer.
    InitializeComponent()
    ' Adicione qualquer inicialização após a chamada InitializeComponent().
    Try
      Me.mTipoTela = tpTela
      Me.mLoteED = New loteAutoED()
      Me.mLoteED.nroIntLote = nroIntLote
      ' In generated SOAP proxies the Specified flag must be True or the optional number is left
      ' out of the request.
      Me.mLoteED.nroIntLoteSpecified = True
      Me.mTalonarioRN = CType(gFunCreateObjWebService(GetType(TalonarioSoapClient)), TalonarioSoapClient)
      ' MontaTela needs mTipoTela and mTalonarioRN, so both are set before this call.
      Me.MontaTela()
    Catch ex As System.Exception
      Throw New System.Exception(ex.Message, ex)
    End Try
  End Sub
 
  Private Sub MontaTela()
    Try
      ' CONSULTA O LOTE NO WEBSERVICE ==============================
      Me.mLoteED = Me.mTalonarioRN.consultaLoteAuto(Me.mLoteED)
      If Me.mLoteED Is Nothing Then
        Throw New Exception("Lote de Auto não encontrado")
      End If
      ' CONFIGURA A TELA ======================================
      If Me.mTipoTela = TipoTela.Analise Then
        ' ANÁLISE DO LOTE
        If Me.mLoteED.txtObs <> "" Then
          MsgBox("ATENÇÃO: " & Me.mLoteED.txtObs, MsgBoxStyle.Exclamation)
        End If
        Me.Text = String.Format("Análise do Lote [{0}]", Me.mLoteED.nroIntLote)
        ' Analise and Detalhes both lock the observation and hide the save and close buttons;
        ' Detalhes also hides the analyse and reavaliar menu items.
        Me.txtObs.ReadOnly = True
        Me.cmdSalvar.Visible = False
        Me.cmdFechar.Visible = False
      ElseIf Me.mTipoTela = TipoTela.Detalhes Then
        ' DETALHES DO LOTE
        Me.Text = String.Format("Detalhes do Lote [{0}]", Me.mLoteED.nroIntLote)
        Me.txtObs.ReadOnly = True
        Me.cmdSalvar.Visible = False
        Me.cmdFechar.Visible = False
        Me.dtgAutos.ItemMenu("mnuPRLObjAnalisar").Visible = False
        Me.dtgAutos.ItemMenu("mnuPRLObjReavaliar").Visible = False
      Else
        ' EDIÇÃO DO LOTE
        Me.Text = String.Format("Editar Lote [{0}]", Me.mLoteED.nroIntLote)
        ' Edit mode drops TabPage2, hides analyse and reavaliar, and leaves only the observation
        ' editable with save and close shown.
        If Me.tabLote.TabPages.Contains(Me.TabPage2) Then
          Me.tabLote.TabPages.Remove(Me.TabPage2)
        End If
        Me.dtgAutos.ItemMenu("mnuPRLObjAnalisar").Visible = False
        Me.dtgAutos.ItemMenu("mnuPRLObjReavaliar").Visible = False
        Me.txtObs.ReadOnly = False
        Me.cmdSalvar.Visible = True
        Me.cmdFechar.Visible = True
      End If
      ' INFORMAÇÕES GERAIS DO LOTE =========================
      MontaInfoLote()
      ' Mudando permissões dos botões para o grid
      With Me.dtgAutos
        ' Detalhes Talonário
        .ItemMenu("mnuPRLObjDetalhesTEM").SetaPermissao( _
            New JalsaRia.CPermTrans("SIT", "TEM-TAL-AIT-CS", "C") _
         )
        ' Analisar Auto
        .ItemMenu("mnuPRLObjAnalisar").SetaPermissao( _
            New JalsaRia.CConjPerm( _
                New JalsaRia.CPermTrans("SIT", "TEM-AIT-INC-CS", "I"), New JalsaRia.CPermTrans(JalsaRia.CPermissao.tpOperLogica.operOR, "SIT", "TEM-AIT-ANU-CS", "I") _
             ) _
         )
        ' Reavaliar
        .ItemMenu("mnuPRLObjReavaliar").SetaPermissao( _
            New JalsaRia.CConjPerm( _
                 New JalsaRia.CPermTrans("SIT", "TEM-AIT-INC-CS", "E"), New JalsaRia.CPermTrans(JalsaRia.CPermissao.tpOperLogica.operAND, "SIT", "TEM-AIT-ANU-CS", "E") _
              ) _
        )
      End With
      ' The grid is filled only after mode and permissions are set up.
      CarregarLista()
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub

  Private Sub MontaInfoLote()
    Try
      ' CARREGAR INFORMAÇÕES DO LOTE
      Me.lblNroEquip.Text = Me.mLoteED.nroIntEquip
      Me.lblSitLote.Text = DescricaoSituacaoLote(Me.mLoteED.indSituacao)
      ' Only indEstado 1 reads "Fechado" and any other value "Aberto"; indBloqueado uses the same
      ' rule for "Sim"/"Não".
      Me.lblEstado.Text = IIf(Me.mLoteED.indEstado = 1, "Fechado", "Aberto")
      Me.lblBloqueio.Text = IIf(Me.mLoteED.indBloqueado = 1, "Sim", "Não")
      Me.lblQtdAit.Text = CStr(Me.mLoteED.qtdAit)
      Me.lblQtdAitAval.Text = CStr(Me.mLoteED.qtdAitAval)
      If (Me.mLoteED.txtObs <> "") Then
        Me.txtObs.Text = Me.mLoteED.txtObs
      End If
      ' INFORMAÇÕES DETALHADAS DO LOTE
      Me.lblIniAval.Visible = False
      Me.lblAbrPor.Visible = False
      Me.lblFinPor.Visible = False
      Me.lblOperIniAval.Visible = False
      Me.lblOperUltAbert.Visible = False
      Me.lblOperUltFinal.Visible = False
      ' Operator details appear only when indSituacao is above 1, and the finalizing operator only
      ' above 3: with indSituacao 3 and operFinaliza 7, the first two pairs can show but the
      ' finalizing pair stays hidden.
      If Me.mLoteED.indSituacao > 1 Then
        If Me.mLoteED.operIniAval > 0 Then
          Me.lblIniAval.Visible = True
          Me.lblOperIniAval.Visible = True
          Me.lblOperIniAval.Text = CStr(Me.mLoteED.operIniAval)
        End If
        If Me.mLoteED.operAbert > 0 Then
          Me.lblAbrPor.Visible = True
          Me.lblOperUltAbert.Visible = True
          Me.lblOperUltAbert.Text = CStr(Me.mLoteED.operAbert)
        End If
        If Me.mLoteED.indSituacao > 3 AndAlso _
            Me.mLoteED.operFinaliza > 0 Then
          Me.lblFinPor.Visible = True
          Me.lblOperUltFinal.Visible = True
          Me.lblOperUltFinal.Text = CStr(Me.mLoteED.operFinaliza)
        End If
      End If
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub

  ''' <summary>
  ''' Refreshes one grid row from the autoED a dialog returns, repeating the status text and tag
  ''' mapping of CarregarLista, so status codes must be changed in both places; codes other than 3,
  ''' 4, 5 and 9 get no status text or tag from this method.
  ''' </summary>
  Private Sub AtualizarLinha( _
    ByVal numLinha As Integer, _
    ByVal autoED As SitTalonarioWS.autoED _
  )
    Try
      Me.dtgAutos.AtualizaElemento(autoED, numLinha)
      If (autoED.indSituacao = 3) Then
        Me.dtgAutos.Item("indSituacao", numLinha) = "Lavrado"
        ' A "Lavrado" auto whose indVeic or indCond equals 2 gets the "lavrado_off" tag in column
        ' 1 instead of "lavrado".
        If (autoED.indVeic = 2) Or (autoED.indCond = 2) Then
          Me.dtgAutos.set_ListItemTag(numLinha, 1, "lavrado_off")
        Else
          Me.dtgAutos.set_ListItemTag(numLinha, 1, "lavrado")
        End If
      ElseIf (autoED.indSituacao = 4) Then
        Me.dtgAutos.Item("indSituacao", numLinha) = "Incluído"
        Me.dtgAutos.set_ListItemTag(numLinha, 1, "incluido")
      ElseIf (autoED.indSituacao = 5) Then
        Me.dtgAutos.Item("indSituacao", numLinha) = "Anulado"
        Me.dtgAutos.set_ListItemTag(numLinha, 1, "anulado")
      ElseIf (autoED.indSituacao = 9) Then
        Me.dtgAutos.Item("indSituacao", numLinha) = "Cancelado"
        Me.dtgAutos.set_ListItemTag(numLinha, 1, "cancelado")
      End If
    Catch ex As Exception
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub

  ''' <summary>
  ''' Clears the grid and writes one row per auto, starting at ContaItens and advancing linha with
  ''' j; a Nothing or empty list leaves the grid cleared with nothing selected.
  ''' </summary>
  Private Sub CarregarLista()
    Dim linha As Integer
    Dim j As Integer
    Me.dtgAutos.LimpaLista()
    If (Me.mLoteED.listaAutos IsNot Nothing) AndAlso _
        (Me.mLoteED.listaAutos.Length > 0) Then
      linha = Me.dtgAutos.ContaItens
      ' Selection is switched off while rows are written and each new row is selected as it goes;
      ' afterwards selection is switched back on and row 0 is selected.
      Me.dtgAutos.SelecaoDesabilitada = True
      For j = 0 To Me.mLoteED.listaAutos.Length - 1
        Me.dtgAutos.Item("nroIntAuto", linha) = Me.mLoteED.listaAutos(j).nroIntAuto
        Me.dtgAutos.Item("nsuAinfr", linha) = Me.mLoteED.listaAutos(j).nsuAinfr
        Me.dtgAutos.Item("dthInfracao", linha) = Me.mLoteED.listaAutos(j).dthInfracao
        Me.dtgAutos.Item("idAgente", linha) = Me.mLoteED.listaAutos(j).idAgente
        Me.dtgAutos.Item("placaVeic", linha) = Me.mLoteED.listaAutos(j).placaVeic
        Me.dtgAutos.Item("codInfr", linha) = Me.mLoteED.listaAutos(j).codInfr
        If Me.mLoteED.listaAutos(j).indSituacao = 3 Then
          Me.dtgAutos.Item("indSituacao", linha) = "Lavrado"
          If (Me.mLoteED.listaAutos(j).indVeic = 2) Or (Me.mLoteED.listaAutos(j).indCond = 2) Then
            Me.dtgAutos.set_ListItemTag(linha, 1, "lavrado_off")
          Else
            Me.dtgAutos.set_ListItemTag(linha, 1, "lavrado")
          End If
        ElseIf Me.mLoteED.listaAutos(j).indSituacao = 4 Then
          Me.dtgAutos.Item("indSituacao", linha) = "Incluído"
          Me.dtgAutos.set_ListItemTag(linha, 1, "incluido")
        ElseIf Me.mLoteED.listaAutos(j).indSituacao = 5 Then
          Me.dtgAutos.Item("indSituacao", linha) = "Anulado"
          Me.dtgAutos.set_ListItemTag(linha, 1, "anulado")
        ElseIf Me.mLoteED.listaAutos(j).indSituacao = 9 Then
          Me.dtgAutos.Item("indSituacao", linha) = "Cancelado"
          Me.dtgAutos.set_ListItemTag(linha, 1, "cancelado")
        End If
        ' indImagem 2 shows "Aguardando Fotos", 3 shows "Com Fotos", and any other value, zero
        ' included, shows "Sem Fotos".
        If Me.mLoteED.listaAutos(j).indImagem = 2 Then
          Me.dtgAutos.Item("indImagem", linha) = "Aguardando Fotos"
        ElseIf Me.mLoteED.listaAutos(j).indImagem = 3 Then
          Me.dtgAutos.Item("indImagem", linha) = "Com Fotos"
        Else
          Me.dtgAutos.Item("indImagem", linha) = "Sem Fotos"
        End If
        ' The autoED is attached to the row, and the menu handlers read it back through
        ' ItemEDSelecionado.
        Me.dtgAutos.ItemED(linha) = Me.mLoteED.listaAutos(j)
        Me.dtgAutos.SelecionarLinha(linha)
        linha = linha + 1
      Next
      Me.dtgAutos.SelecaoDesabilitada = False
      Me.dtgAutos.SelecionarLinha(0)
    End If
  End Sub

  ''' <summary>
  ''' Only in Analise mode, with a loaded lote whose number is not zero, is the service asked to
  ''' close the lote; errors go to TrataErro and the form still closes, since e.Cancel is never set.
  ''' </summary>
  Private Sub FrmLoteAITAutos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    Try
      If Me.mTipoTela = TipoTela.Analise Then
        If (Me.mLoteED IsNot Nothing) AndAlso (Me.mLoteED.nroIntLote <> 0) Then
          Me.mTalonarioRN.fechaLoteAuto(Me.mLoteED)
        End If
      End If
    Catch ex As System.Exception
      TrataErro(ex)
    End Try
  End Sub

  Private Sub dtgAutos_HabilitaItensMenuLista( _
  ) Handles dtgAutos.HabilitaItensMenuLista
    Try
      Dim itemAtual_autoED As autoED
      ' With no row selected, all four menu items are disabled; mnuPRLObjDetalhesTEM is enabled
      ' for any selected auto.
      Dim algumItem As Boolean = (Not Me.dtgAutos.ItemEDSelecionado Is Nothing)
      If algumItem Then
        itemAtual_autoED = CType(Me.dtgAutos.ItemEDSelecionado, autoED)
        Me.dtgAutos.ItemMenu("mnuPRLObjDetalhesTEM").Enabled = True
        If (itemAtual_autoED.indSituacao = 3) Or (itemAtual_autoED.indSituacao = 9) Then
          ' SE O AUTO TEM A SITUAÇÃO "LAVRADO" OU "CANCELADO", O USUÁRIO
          'poderá apenas analisar este auto, não poderá acessar os detalhes
          'ou reavaliar este auto
          Me.dtgAutos.ItemMenu("mnuPRLObjAnalisar").Enabled = True
          Me.dtgAutos.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = False
          Me.dtgAutos.ItemMenu("mnuPRLObjReavaliar").Enabled = False
        Else
          Me.dtgAutos.ItemMenu("mnuPRLObjAnalisar").Enabled = False
          Me.dtgAutos.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = True
          Me.dtgAutos.ItemMenu("mnuPRLObjReavaliar").Enabled = True
        End If
      Else
        Me.dtgAutos.ItemMenu("mnuPRLObjAnalisar").Enabled = False
        Me.dtgAutos.ItemMenu("mnuPRLObjDetalhesTEM").Enabled = False
        Me.dtgAutos.ItemMenu("mnuPRLObjDetalhesSIT").Enabled = False
        Me.dtgAutos.ItemMenu("mnuPRLObjReavaliar").Enabled = False
      End If
    Catch ex As System.Exception
      TrataErro(ex)
    End Try
  End Sub

  Private Sub dtgAutos_ItemMenuClicado( _
    ByRef sToolName As String _
  ) Handles dtgAutos.MenuClick
    Try
      Dim itemAtual_autoED As autoED
      Select Case sToolName
        Case "mnuPRLObjAnalisar"
          itemAtual_autoED = CType(Me.dtgAutos.ItemEDSelecionado, autoED)
          ' AndAlso asks the question only when indImagem is 2; any answer but Yes leaves without
          ' opening the dialog.
          If (itemAtual_autoED.indImagem = 2) AndAlso _
              (MsgBox( _
              "Este auto possui fotos ainda não recebidas." & vbNewLine & _
              "Tem certeza que deseja realizar sua analise?", _
              MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Atenção") <> MsgBoxResult.Yes _
           ) Then
            Exit Sub
          End If
          Dim DlgAIT As FrmLoteAITInclusaoAuto = New FrmLoteAITInclusaoAuto
          ' Any result other than Cancelar counts as a change: the row is rebuilt from the
          ' dialog's AutoED and selection moves down one row unless it is on the last, so with 5
          ' rows, row 2 goes to 3 but row 4 stays.
          If DlgAIT.CarregaForm(itemAtual_autoED.nroIntAuto) <> FrmLoteAITInclusaoAuto.Result.Cancelar Then
            Me.mLinhaSelecionada = Me.dtgAutos.LinhaSelecionada
            Me.AtualizarLinha(Me.mLinhaSelecionada, DlgAIT.AutoED)
            If (Me.mLinhaSelecionada < Me.dtgAutos.ContaItens - 1) Then
              Me.mLinhaSelecionada += 1
            End If
            Me.dtgAutos.SelecionarLinha(Me.mLinhaSelecionada)
          End If
        Case "mnuPRLObjDetalhesTEM"
          itemAtual_autoED = CType(Me.dtgAutos.ItemEDSelecionado, autoED)
          Dim DlgAITDet As FrmAutoDetalhes = New FrmAutoDetalhes(itemAtual_autoED.nroIntAuto)
          ShowForm(DlgAITDet, False)
        Case "mnuPRLObjDetalhesSIT"
          itemAtual_autoED = CType(Me.dtgAutos.ItemEDSelecionado, autoED)
          ' codOat and nsuAinfr are passed to goSitInf as strings.
          goSitInf.CarregaAutoDetalhes2( _
              itemAtual_autoED.codOat.ToString(), _
              itemAtual_autoED.nsuAinfr.ToString(), _
              True, _
              String.Empty, _
              True _
           )
        Case "mnuPRLObjReavaliar"
          Dim autoED As autoED = CType(Me.dtgAutos.ItemEDSelecionado, autoED)
          ' The dialog opens only when an auto is selected, and only an OK result refreshes the
          ' row and advances the selection as in the analyse case.
          If (autoED IsNot Nothing) Then
            Dim DlgReavalia As FrmAutoReavaliar = New FrmAutoReavaliar
            If (DlgReavalia.CarregaForm(autoED.nroIntAuto) = Windows.Forms.DialogResult.OK) Then
              Me.mLinhaSelecionada = Me.dtgAutos.LinhaSelecionada
              Me.AtualizarLinha(Me.mLinhaSelecionada, DlgReavalia.AutoED)
              If (Me.mLinhaSelecionada < Me.dtgAutos.ContaItens - 1) Then
                Me.mLinhaSelecionada += 1
              End If
              Me.dtgAutos.SelecionarLinha(Me.mLinhaSelecionada)
            End If
          End If
      End Select
    Catch ex As System.Exception
      TrataErro(ex)
    End Try
  End Sub

  Private Sub cmdSalvar_Click( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles cmdSalvar.Click
    Try
      If (Me.mLoteED IsNot Nothing) Then
        ' The form text is copied into mLoteED first, and sent through editaLoteAuto only when the
        ' lote number is not zero.
        Me.mLoteED.txtObs = Me.txtObs.Text
        If (Me.mLoteED.nroIntLote <> 0) Then
          Me.mTalonarioRN.editaLoteAuto(Me.mLoteED)
          MsgBox("Observação gravada com sucesso!", MsgBoxStyle.Information)
        End If
      End If
    Catch ex As System.Exception
      TrataErro(ex)
    End Try
  End Sub

  Private Sub cmdFechar_Click( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles cmdFechar.Click
    ' Closing raises FormClosing, which contacts the service only in Analise mode; in Editar mode
    ' any observation not saved with cmdSalvar is discarded.
    Me.Close()
  End Sub

End Class
