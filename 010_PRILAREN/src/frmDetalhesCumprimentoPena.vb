Imports ZALVORO.GpnCumprimentoCondutorWS

''' <summary>
''' Details of one fulfilment of a sentence of a driver (from ucListaCumprimentoPena).
''' </summary>
Public Class frmDetalhesCumprimentoPena
    Inherits Form

    ''' <summary>
    ''' Nested and private so that only this dialog builds it; each AdicionaCampo call hands the
    ''' base control one label and one value, in the order written here.
    ''' </summary>
    Private Class ucCampos
        Inherits ucDetalhesCampos

        Public Sub New(ByVal oCumprimento As cumprimentoCondutorED)
            AdicionaCampo("Processo:", oCumprimento.codProcessoPenalidade)
            AdicionaCampo("Situação:", oCumprimento.tpSituacaoDescricao)
            AdicionaCampo("Data Evento Origem:", FormataData(oCumprimento.dataEventoOrigem))
            AdicionaCampo("Data Recolhimento:", FormataData(oCumprimento.dataRecolhimento))
            AdicionaCampo("Data Liberação:", FormataData(oCumprimento.dthLiberacao))
            ' ConverteSN trims and upper-cases the indicator, so "s" or " N" show as "Sim" or
            ' "Não"; any other value, including empty, shows as an empty field.
            AdicionaCampo("Libera CNH:", ConverteSN(oCumprimento.liberaCNH))
            AdicionaCampo("RENACH:", oCumprimento.formRenachKgid161)
            AdicionaCampo("Motivo:", oCumprimento.motivo)
        End Sub
    End Class

    Public Sub New(ByVal oCumprimento As cumprimentoCondutorED)
        Me.Text = "Detalhes Cumprimento Pena"
        Me.ClientSize = New Size(640, 320)
        ' The fields are filled in ucCampos' constructor straight from the record's properties, so
        ' oCumprimento must not be Nothing.
        Controls.Add(New ucCampos(oCumprimento) With {.Dock = DockStyle.Fill})
    End Sub

End Class
