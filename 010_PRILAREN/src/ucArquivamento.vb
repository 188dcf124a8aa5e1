Imports ZALVORO.GpnDetalhesProcessoPenalidadeWS

''' <summary>
''' Details of the archiving of a case.
''' </summary>
Public Class ucArquivamento
    Inherits ucDetalhesCampos

    Public Sub New(ByVal oAndamento As andamentoProcessoED)
        AdicionaEvento(oAndamento.eventoED, oAndamento.dthEvento)
        AdicionaCampo("Observação:", oAndamento.observacao)
    End Sub

End Class
