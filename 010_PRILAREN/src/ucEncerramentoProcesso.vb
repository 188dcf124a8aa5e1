Imports ZALVORO
Public Class ucEncerramentoProcesso

    Private moPpED As GpnProcessoPenalidadeWS.pesquisaProcessoED

    Private msFuncao As String = ""
    Private mbOK As Boolean = False

    ''' <summary>
    ''' Construtor
    ''' </summary>
    ''' <param name="encerramentoED">Dados de encerramento</param>
    Public Sub New(ByVal encerramentoED As GpnDetalhesProcessoPenalidadeWS.encerramentoProcessoPenalidadeED)
        InitializeComponent()

        Try

            ' Carrega ComboBox de Tipo Documento Externo
            CGpnGen.goMontaCombo.MontaComboTpDocExt(cboTipoDoc, True)

            'Monta a Vara
            CGpnGen.goMontaCombo.MontaComboVara(cboVara, True, 1, Nothing, "")

            ' Se for alteracao
            If Not (encerramentoED Is Nothing) Then

                ' Tipo de processo
                Dim blTipo As Boolean = (encerramentoED.motivoEncerramentoPenalidadeED.tpEncerramento = 2) ' 2 = manual closure, as frmListaMotEncerramentoProcPen lists it

                ' Carrega ComboBox de Motivo de Encerramento
                CGpnGen.goMontaCombo.MontaComboMotEncer(cboMotEncerramento, blTipo)

                ' The loaded list may not hold the record's stored motive, so its own item is
                ' added so that the value set below has an entry to select.
                If cboMotEncerramento.IndexOf(encerramentoED.motivoEncerramentoPenalidadeED.nroIntMotEncerrPenl) < 0 Then
                    cboMotEncerramento.AddItem(encerramentoED.motivoEncerramentoPenalidadeED, -1)
                End If

                cboMotEncerramento.Value = encerramentoED.nroIntMotEncerrPenl

                txtObs.Text = encerramentoED.observacao

                ' The "dd/MM/yyyy" format fills the "99/99/9999" mask of the date box exactly,
                ' e.g. 05/03/2014.
                txtDataEnc.Text = encerramentoED.dthEncerramento.ToString("dd/MM/yyyy")

                If Not (encerramentoED.documentoExternoED Is Nothing) Then

                    'Tipo Documento
                    If cboTipoDoc.IndexOf(encerramentoED.documentoExternoED.nroIntTpDocExterno) < 0 Then
                        ' Same rule as the motive: the record's document type is added when the
                        ' loaded list lacks it.
                        cboTipoDoc.AddItem(encerramentoED.documentoExternoED.tipoDocumentoExternoED, -1)
                    End If
                    cboTipoDoc.Value = encerramentoED.documentoExternoED.nroIntTpDocExterno

                    txtNroDoc.Text = encerramentoED.documentoExternoED.nroDoc
                    txtDataDoc.Text = encerramentoED.documentoExternoED.dthDoc.ToString("dd/MM/yyyy")

                    'Vara Judicial
                    If Not (encerramentoED.documentoExternoED.varaED Is Nothing) Then
                        If cboVara.IndexOf(encerramentoED.documentoExternoED.nroIntVara) < 0 Then cboVara.AddItem(encerramentoED.documentoExternoED.varaED, -1)
                        cboVara.Value = encerramentoED.documentoExternoED.varaED.nroIntVara
                    End If

                    If encerramentoED.documentoExternoED.nroProcesso <> "" Then
                        txtNroProcesso.Text = encerramentoED.documentoExternoED.nroProcesso
                    End If

                    ' A protocol number of zero or less leaves the box empty instead of showing
                    ' "0".
                    If encerramentoED.documentoExternoED.nroProtocolo > 0 Then
                        txtNroProtocolo.Text = CStr(encerramentoED.documentoExternoED.nroProtocolo)
                    End If

                End If
            Else

                ' New closure: the motive list is loaded with True, the same flag an edit uses for
                ' every type except O.
                CGpnGen.goMontaCombo.MontaComboMotEncer(cboMotEncerramento, True)

            End If

        Catch ex As Exception
            ' The original exception is kept as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Class
