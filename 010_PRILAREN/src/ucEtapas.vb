Imports ZALVORO.GpnDetalhesProcessoPenalidadeWS

''' <summary>
''' Details of an event of a case: an edital (notice by publication), or any event with the values
''' recorded for it.
''' </summary>
Public Class ucEtapas
    Inherits ucDetalhesCampos

    ''' <summary>
    ''' Each AdicionaCampo call adds one label/value row, in call order; the situation code is shown
    ''' as its description from the GPNSITUACAOEDITAL domain, and every date goes through
    ''' FormataData.
    ''' </summary>
    Public Sub New(ByVal oEdital As editalED)
        AdicionaCampo("Edital:", oEdital.codEditalFormatado)
        AdicionaCampo("Situação:", goTrataBD.DescrDominio("GPNSITUACAOEDITAL", oEdital.codGddSituacEdital))
        AdicionaCampo("Geração:", FormataData(oEdital.dthGeracao))
        AdicionaCampo("Publicação:", FormataData(oEdital.dthPublicacao))
        AdicionaCampo("Local Publicação:", oEdital.localPublicacao)
        AdicionaCampo("Confirmação:", FormataData(oEdital.dthConfirmacao))
        AdicionaCampo("Cancelamento:", FormataData(oEdital.dthCancelamento))
        AdicionaCampo("Observação:", oEdital.observacao)
    End Sub

    ''' <summary>
    ''' lCodProcesso and sData are always shown; the event row is added only when oEvento is given,
    ''' and one row follows for each recorded value.
    ''' </summary>
    Public Sub New(ByVal oEvento As eventoED, ByVal oDetalhes As detalhesResultadoED, ByVal lCodProcesso As Long, ByVal sData As String)
        AdicionaCampo("Processo:", lCodProcesso)
        If oEvento IsNot Nothing Then AdicionaCampo("Evento:", oEvento.codEvento & " - " & oEvento.descricao)
        AdicionaCampo("Data:", sData)
        ' With no details or no value list, the panel has only the case, event and date rows.
        If oDetalhes IsNot Nothing AndAlso oDetalhes.valorCampoLista IsNot Nothing Then
            For Each oValor As valorCampoED In oDetalhes.valorCampoLista
                Dim sRotulo As String = IIf(oValor.campoAndamentoED Is Nothing, "Campo " & oValor.nroIntCampoAndamento, oValor.campoAndamentoED.descricao & "")
                ' The first filled form wins: text, then a specified date, then the number; a
                ' value with text "ABC" and a date shows "ABC".
                If Not String.IsNullOrEmpty(oValor.valorTxt) Then
                    AdicionaCampo(sRotulo & ":", oValor.valorTxt)
                ElseIf oValor.valorDthSpecified Then
                    AdicionaCampo(sRotulo & ":", FormataData(oValor.valorDth))
                Else
                    ' With neither text nor a specified date, valorNum is shown whatever it holds.
                    AdicionaCampo(sRotulo & ":", oValor.valorNum)
                End If
            Next
        End If
    End Sub

End Class
