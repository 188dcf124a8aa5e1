Imports ZALVORO.GpnDetalhesProcessoPenalidadeWS

''' <summary>
''' Details of a case migrated from the judicial determinations: the lawsuit and the penalty it imposes.
''' </summary>
Public Class ucProcDetJudicial
    Inherits ucDetalhesCampos
    Implements ICadastroProcessoManual

    ''' <summary>
    ''' Kept from construction so RecuperarProcessoManual can build its result later; stays Nothing
    ''' when the details carry no manual case.
    ''' </summary>
    Private ReadOnly moProcessoManual As processoPenalidadeManualED

    ''' <summary>
    ''' oDetalhes itself must not be Nothing; only its parts are checked.
    ''' </summary>
    Public Sub New(ByVal oDetalhes As detalhesResultadoED)
        moProcessoManual = oDetalhes.processoPenalidadeManualED
        If moProcessoManual IsNot Nothing Then
            AdicionaCampo("Processo Judicial:", moProcessoManual.nroProcJudicial)
            AdicionaCampo("UF Origem:", moProcessoManual.ufOrigem)
            AdicionaCampo("Observação:", moProcessoManual.observacao)
        End If
        ' The judicial penalty takes precedence over the regular one when both are present.
        Dim oPena As penaCnhED = IIf(oDetalhes.penaCnhJudicialED IsNot Nothing, oDetalhes.penaCnhJudicialED, oDetalhes.penaCnhED)
        If oPena IsNot Nothing Then
            AdicionaCampo("Pena CNH:", DescricaoPenaCNH(oPena))
            ' Only "S" means an indeterminate term; any other value shows the computed term.
            AdicionaCampo("Prazo Suspensão:", IIf(oPena.indPrazoIndeterminado = "S", "Indeterminado", DescricaoPrazoPenaCNH(oPena)))
        End If
    End Sub

    ''' <summary>
    ''' The panel only shows the case: it has no "Novo" buttons to offer.
    ''' </summary>
    Public Sub CarregaBotoesNovo(ByVal pHabilitado As Boolean)
    End Sub

    Public Function RecuperarProcessoManual() As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        ' Same as the overload with verificaAlteracao False.
        Return RecuperarProcessoManual(False)
    End Function

    ''' <summary>
    ''' The parameters do not change the result.
    ''' </summary>
    Public Function RecuperarProcessoManual(ByVal verificaAlteracao As Boolean, Optional ByVal iCodTpProc As Integer = 0) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        Dim oRetorno As New ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
        ' Callers always get a new object, never Nothing: with no manual case they get an empty
        ' instance.
        If moProcessoManual IsNot Nothing Then JalsaRia.CFunGen.ClonarObjeto(oRetorno, moProcessoManual)
        Return oRetorno
    End Function

End Class
