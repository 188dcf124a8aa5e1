Imports ZALVORO.GpnDetalhesProcessoPenalidadeWS

''' <summary>
''' Details of a cancellation event of a case (of the case or of its judgment): the reason and the
''' note.
''' </summary>
Public Class ucCancelamento
    Inherits ucDetalhesCampos

    Public Sub New(ByVal oAndamento As andamentoProcessoED)
        AdicionaEvento(oAndamento.eventoED, oAndamento.dthEvento)
        Dim oDetalhes As detalhesResultadoED = oAndamento.detalhesResultadoED
        If oDetalhes IsNot Nothing Then
            If oDetalhes.motivoCancelamentoPenalidadeED IsNot Nothing Then AdicionaCampo("Motivo:", oDetalhes.motivoCancelamentoPenalidadeED.descricao)
            If oDetalhes.motivoCancelamentoJulgamentoED IsNot Nothing Then AdicionaCampo("Motivo:", oDetalhes.motivoCancelamentoJulgamentoED.descricao)
        End If
        AdicionaCampo("Observação:", oAndamento.observacao)
    End Sub

End Class
