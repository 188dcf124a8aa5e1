' Shows one closure of a penalty process and, for a new closure, collects it from the operator.
' The constructor fills the document-type and court combos first. It then either copies an
' existing GpnDetalhesProcessoPenalidadeWS closure into the controls or enables the controls for
' entry with today's date. RecuperarEncerramento later reads and checks those same controls and
' builds a GpnEventoWS record, so both sides share only the controls, not a record type. Dates
' pass through the text boxes as dd/MM/yyyy text.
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

                ' MontaComboMotEncer fills the list according to blTipo. If the stored motive is
                ' not in it, the motive is added from the record so that setting Value below can
                ' select it.
                If cboMotEncerramento.IndexOf(encerramentoED.motivoEncerramentoPenalidadeED.nroIntMotEncerrPenl) < 0 Then
                    cboMotEncerramento.AddItem(encerramentoED.motivoEncerramentoPenalidadeED, -1)
                End If

                cboMotEncerramento.Value = encerramentoED.nroIntMotEncerrPenl

                txtObs.Text = encerramentoED.observacao

                ' The date is written as dd/MM/yyyy text, which RecuperarEncerramento later checks
                ' with IsDate on TextMask.
                txtDataEnc.Text = encerramentoED.dthEncerramento.ToString("dd/MM/yyyy")

                If Not (encerramentoED.documentoExternoED Is Nothing) Then

                    'Tipo Documento
                    If cboTipoDoc.IndexOf(encerramentoED.documentoExternoED.nroIntTpDocExterno) < 0 Then
                        ' As with the motive, a document type missing from the loaded list is
                        ' added so that it can be selected.
                        cboTipoDoc.AddItem(encerramentoED.documentoExternoED.tipoDocumentoExternoED, -1)
                    End If
                    cboTipoDoc.Value = encerramentoED.documentoExternoED.nroIntTpDocExterno

                    txtNroDoc.Text = encerramentoED.documentoExternoED.nroDoc
                    txtDataDoc.Text = encerramentoED.documentoExternoED.dthDoc.ToString("dd/MM/yyyy")

                    'Vara Judicial
                    If Not (encerramentoED.documentoExternoED.varaED Is Nothing) Then
                        ' The court is handled the same way: it is added when absent so that Value
                        ' can select it.
                        If cboVara.IndexOf(encerramentoED.documentoExternoED.nroIntVara) < 0 Then cboVara.AddItem(encerramentoED.documentoExternoED.varaED, -1)
                        cboVara.Value = encerramentoED.documentoExternoED.varaED.nroIntVara
                    End If

                    ' An empty process number or a zero protocol leaves its box as it was, so a
                    ' zero protocol is not shown as "0".
                    If encerramentoED.documentoExternoED.nroProcesso <> "" Then
                        txtNroProcesso.Text = encerramentoED.documentoExternoED.nroProcesso
                    End If

                    If encerramentoED.documentoExternoED.nroProtocolo > 0 Then
                        txtNroProtocolo.Text = CStr(encerramentoED.documentoExternoED.nroProtocolo)
                    End If

                End If
            Else

                ' Passing True lists the same motives as a stored closure whose tpEncerramento is
                ' 2.
                CGpnGen.goMontaCombo.MontaComboMotEncer(cboMotEncerramento, True)

                ' A new closure is typed in (RecuperarEncerramento reads it); its date is today's.
                For Each oCombo As JalsaRia.prCombo In New JalsaRia.prCombo() {cboMotEncerramento, cboTipoDoc, cboVara}
                    ' Only this branch enables the inputs; when an existing closure is shown, the
                    ' constructor leaves their enabled state unchanged.
                    oCombo.Enabled = True
                Next
                For Each oTexto As JalsaRia.prTextBox In New JalsaRia.prTextBox() {txtDataEnc, txtNroDoc, txtDataDoc, txtNroProcesso, txtNroProtocolo}
                    oTexto.Enabled = True
                Next
                txtObs.ReadOnly = False
                txtDataEnc.Text = Date.Today.ToString("dd/MM/yyyy")

            End If

        Catch ex As Exception
            ' The new exception keeps the same message and carries the original one as its inner
            ' exception.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The closure typed in, as the event of a manual closure takes it; Nothing (the operator told)
    ''' while the motive or a date is missing or invalid. The justifying document goes only with its
    ''' type.
    ''' </summary>
    Public Function RecuperarEncerramento(ByVal lCodProcessoPenalidade As Long) As GpnEventoWS.encerramentoProcessoPenalidadeED
        ' The motive accepts any selection, including index 0. The document type and court below
        ' treat index 0 as nothing chosen.
        If cboMotEncerramento.SelectedIndex < 0 Then
            goGeral.FunGen.Aviso("Campo Motivo Encerramento deve ser informado.", Nothing)
            Return Nothing
        End If
        If Not IsDate(txtDataEnc.TextMask) Then
            goGeral.FunGen.Aviso("Campo Data Encerramento inválido.", Nothing)
            Return Nothing
        End If
        Dim oEncerramento As New GpnEventoWS.encerramentoProcessoPenalidadeED With {
            .codProcessoPenalidade = lCodProcessoPenalidade, .codProcessoPenalidadeSpecified = True,
            .nroIntMotEncerrPenl = CInt(cboMotEncerramento.Value), .nroIntMotEncerrPenlSpecified = True,
            .dthEncerramento = CDate(txtDataEnc.TextMask), .dthEncerramentoSpecified = True,
            .observacao = txtObs.Text.Trim}
        ' Without a document type, no external document is built, and any number, date, process or
        ' protocol typed in is dropped.
        If cboTipoDoc.SelectedIndex > 0 Then
            If Not IsDate(txtDataDoc.TextMask) Then
                goGeral.FunGen.Aviso("Campo Data Documento inválido.", Nothing)
                Return Nothing
            End If
            ' The protocol goes through Val. Empty text gives 0 and leaves nroProtocoloSpecified
            ' False, while "123abc" gives 123 and marks it specified.
            oEncerramento.documentoExternoED = New GpnEventoWS.documentoExternoED With {
                .nroIntTpDocExterno = CInt(cboTipoDoc.Value), .nroIntTpDocExternoSpecified = True,
                .nroDoc = txtNroDoc.Text.Trim, .dthDoc = CDate(txtDataDoc.TextMask), .dthDocSpecified = True,
                .nroProcesso = txtNroProcesso.Text.Trim, .nroProtocolo = CLng(Val(txtNroProtocolo.Text)), .nroProtocoloSpecified = Val(txtNroProtocolo.Text) > 0}
            ' The court stays optional even when a document is present; index 0 leaves
            ' nroIntVaraSpecified unset.
            If cboVara.SelectedIndex > 0 Then
                oEncerramento.documentoExternoED.nroIntVara = CInt(cboVara.Value)
                oEncerramento.documentoExternoED.nroIntVaraSpecified = True
            End If
        End If
        ' Nothing is returned only after an Aviso message, so a caller can treat Nothing as
        ' already reported to the operator.
        Return oEncerramento
    End Function

End Class
