''' <summary>
''' Supplies the manual penalty process record.
''' </summary>
Public Interface ICadastroProcessoManual

    ''' <summary>
    ''' The parameterless overload leaves the choice of memory or web service to the implementer.
    ''' </summary>
    Function RecuperarProcessoManual() As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
    ''' <summary>
    ''' Recupera os dados do procesos de acordo com a flag de verificação (utilizado na reabertura do processo)
    ''' </summary>
    ''' <param name="verificaAlteracao">Recupera o processo da memória
    ''' True: Recupera o processo da memória.
    ''' False: Recupera o processo do Web-Service</param>
    Function RecuperarProcessoManual(verificaAlteracao As Boolean, Optional iCodTpProc As Integer = 0) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED

End Interface
