Imports ZALVORO.GpnAndamentoProcessoWS

''' <summary>
''' Controls and layout come from the designer-generated half of this class.
''' TELTALIX > Manutenção > Andamentos: the steps (andamentos) of the case whose code is typed,
''' from GpnAndamentoProcesso.lista. Novo records a manual event on the case (frmEventoManual),
''' Editar changes the date and the observation of the step selected, Excluir cancels it.
''' </summary>
Public Class frmAndamentosProcessoLista

    ''' <summary>
    ''' The columns are registered before HabilitaBotoes runs, so Editar and Excluir start out
    ''' enabled or disabled according to the current selection.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Data, Evento and Cliente/Operador wrap property paths in quotes, with Evento joining two
        ' of them with " - " and Cliente/Operador with "/". Atual and Observação name a single
        ' property bare. Data is shown with the dd/MM/yyyy mask.
        prListaAndamentos.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Data", .HeaderText = "Data", .DataPropertyName = "'dthEvento'", .Mascara = "dd/MM/yyyy", .Width = 75, .Visible = True})
        prListaAndamentos.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Evento", .HeaderText = "Evento", .DataPropertyName = "'codEvento' - 'eventoED.descricao'", .Width = 250, .Visible = True})
        ' Tabela_Dominio pairs each stored value with its label, so S shows as Sim and N as Não.
        prListaAndamentos.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Atual", .HeaderText = "Atual", .DataPropertyName = "indAtual", .Tabela_Dominio = "S=Sim|N=Não", .Width = 45, .Visible = True})
        prListaAndamentos.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Observacao", .HeaderText = "Observação", .DataPropertyName = "observacao", .Width = 230, .Visible = True})
        prListaAndamentos.Colunas.Add(New JalsaRia.ColunaED With {.Name = "ClienteOperador", .HeaderText = "Cliente/Operador", .DataPropertyName = "'controlePropriedades.ctrOrgInc'/'controlePropriedades.ctrUsuInc'", .Width = 100, .Visible = True})
        HabilitaBotoes()
    End Sub

    ''' <summary>
    ''' Errors go to TrataErro instead of escaping the list's search event.
    ''' </summary>
    Private Sub prListaAndamentos_BotaoLocalizarEnvia() Handles prListaAndamentos.BotaoLocalizarEnvia
        Try
            Localizar()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the steps of the case typed ("1001/2024-5" is read as its digits).
    ''' </summary>
    Private Sub Localizar()
        ' Clearing first means a bad code or an empty result leaves no steps of a previously
        ' listed case.
        prListaAndamentos.LimpaLista()
        ' For example, "1001/2024-5" becomes "100120245", which CLng turns into 100120245. A blank
        ' field fails IsNumeric and only shows the warning.
        Dim sCodigo As String = cmbCodProcPen.Text.Replace("/", "").Replace("-", "").Trim()
        If Not IsNumeric(sCodigo) Then
            goGeral.FunGen.Aviso("Informe o Código do Processo.", cmbCodProcPen)
        Else
            ' A fresh client is opened per search and disposed by Using; session data must be set
            ' on it before lista is called.
            Using oServico As New GpnAndamentoProcessoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnAndamentoProcesso"))
                CGpnGen.gSubSetaDadosSessao(oServico)
                ' codProcessoPenalidadeSpecified must be True or the code is not sent as a filter.
                Dim aAndamentos() As andamentoProcessoED = oServico.lista(New andamentoProcessoED With {.codProcessoPenalidade = CLng(sCodigo), .codProcessoPenalidadeSpecified = True})
                ' The criteria bar shows the code as typed, separators included.
                prListaAndamentos.BarraCriteriosInfoMsg = "Código Processo: " & cmbCodProcPen.Text
                If aAndamentos Is Nothing OrElse aAndamentos.Length = 0 Then
                    goGeral.FunGen.Aviso("Nenhum registro encontrado.", Nothing)
                Else
                    prListaAndamentos.AddElemento(aAndamentos, True)
                    prListaAndamentos.AjustaColunas()
                End If
            End Using
        End If
        ' Runs on every path, including after a warning, so the buttons follow the cleared or
        ' reloaded list.
        HabilitaBotoes()
    End Sub

    Private Sub prListaAndamentos_MenuClick(ByRef texto As String) Handles prListaAndamentos.MenuClick
        Try
            Select Case texto
                Case "btnNovo"
                    ' The manual event is recorded on the case typed here (or the one typed there).
                    Dim oForm As New frmEventoManual
                    oForm.cmbCodProcPen.Text = cmbCodProcPen.Text
                    ' A Nothing result means nothing was recorded. Otherwise the code is copied
                    ' back, since the user may have changed it there, and that case is relisted.
                    If oForm.CarregaForm() IsNot Nothing Then
                        cmbCodProcPen.Text = oForm.cmbCodProcPen.Text
                        Localizar()
                    End If
                Case "btnEditar"
                    Dim oAndamento As New andamentoProcessoED
                    ' The dialog gets a new object filled from the selected step, not the list's
                    ' own item.
                    ClonarObjeto(oAndamento, prListaAndamentos.ItemEDSelecionado)
                    ' Only a True result triggers a reload.
                    If (New frmEventoManual).CarregaForm(oAndamento) Then Localizar()
                Case "btnExcluir"
                    ' DefaultButton2 makes No the default, so pressing Enter does not cancel the
                    ' step.
                    If MsgBox("O andamento será cancelado. Confirma?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        Using oServico As New GpnAndamentoProcessoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnAndamentoProcesso"))
                            CGpnGen.gSubSetaDadosSessao(oServico)
                            ' The selected step is sent as it stands, and the list is reloaded
                            ' afterwards to show the result.
                            oServico.cancelaAndamento(prListaAndamentos.ItemEDSelecionado)
                        End Using
                        Localizar()
                    End If
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub prListaAndamentos_HabilitaItensMenuLista() Handles prListaAndamentos.HabilitaItensMenuLista
        Try
            ' Called whenever the list asks, keeping both buttons in line with the current
            ' selection.
            HabilitaBotoes()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Editar and Excluir act on the step selected.
    ''' </summary>
    Private Sub HabilitaBotoes()
        prListaAndamentos.ItemMenu("btnEditar").Enabled = prListaAndamentos.ItemEDSelecionado IsNot Nothing
        prListaAndamentos.ItemMenu("btnExcluir").Enabled = prListaAndamentos.ItemEDSelecionado IsNot Nothing
    End Sub

End Class
