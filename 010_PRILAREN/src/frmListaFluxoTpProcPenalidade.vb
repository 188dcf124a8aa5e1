''' <summary>
''' The flow of one case type (Configurar of frmListaTipoPenalidade): its events, and from each
''' event its parameters — the event search of frmPesquisarTipoProcPenEvento, fixed on the type.
''' </summary>
Public Class frmListaFluxoTpProcPenalidade
    Inherits frmPesquisarTipoProcPenEvento

    Public Sub CarregaForm(ByVal oTipoPenalidade As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
        Me.Text = "Fluxo Tipo Processo Penalidade: " & oTipoPenalidade.descricao
        prTpProcPenalidade.ValueMember = "codTpProcPenl"
        prTpProcPenalidade.SelectedIndex = prTpProcPenalidade.IndexOf(oTipoPenalidade.codTpProcPenl)
        prTpProcPenalidade.ReadOnly_ = True
        goGeral.ShowForm(Me)
    End Sub

End Class
