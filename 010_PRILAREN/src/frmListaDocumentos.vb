Imports ZALVORO

''' <summary>
''' The documents stored for a case: one row per event of the case that holds a document. Open
''' shows the selected one; as a picker (SelecionaDocumento) it returns the file of the chosen one.
''' </summary>
Public Class frmListaDocumentos
    Inherits Form

    ''' <summary>
    ''' The grid's columns are found by name (Etapa, Evento, Data, Documento); the Documento column
    ''' holds the stored document's number, which both Open and the picker read back.
    ''' </summary>
    Private WithEvents prLista As New JalsaRia.prLista With {.Dock = DockStyle.Fill}
    ''' <summary>
    ''' File path that SelecionaDocumento returns; it stays "" unless the OK handler saved a
    ''' document.
    ''' </summary>
    Private msArquivoSelecionado As String = ""

    Public Sub New()
        Me.Text = "Documentos do Processo"
        Me.ClientSize = New Size(680, 360)
        ' These column names are the keys that AdicionaRegistro and Item use later, so renaming
        ' one means changing those calls too.
        prLista.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Etapa", .HeaderText = "Etapa", .DataPropertyName = "etapa", .Width = 180, .Visible = True})
        prLista.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Evento", .HeaderText = "Evento", .DataPropertyName = "evento", .Width = 300, .Visible = True})
        prLista.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Data", .HeaderText = "Data", .DataPropertyName = "data", .Width = 90, .Visible = True})
        prLista.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Documento", .HeaderText = "Documento", .DataPropertyName = "documento", .Width = 80, .Visible = True})
        ' "btnAbrir" is the text prLista_MenuClick compares against.
        prLista.AdicionaMenuItem("btnAbrir", "Abrir", True)
        Controls.Add(prLista)
    End Sub

    ''' <summary>
    ''' Lists the documents of the case and shows the form.
    ''' </summary>
    Public Sub CarregaForm(ByVal oProcesso As GpnProcessoPenalidadeWS.pesquisaProcessoED)
        ' The list is filled before the form is shown, and the case's formatted code is appended
        ' to the title.
        Localizar(oProcesso.codProcessoPenalidade)
        Me.Text &= " " & oProcesso.codigoProcessoFormatado
        goGeral.ShowForm(Me)
    End Sub

    ''' <summary>
    ''' Lets the operator choose a document of case lCodProcesso; returns the file it was saved to
    ''' (temp folder), or "" when none was chosen.
    ''' </summary>
    Public Function SelecionaDocumento(ByVal lCodProcesso As Long) As String
        Localizar(lCodProcesso)
        ' In picker mode the form is shown modally, so msArquivoSelecionado is read only after the
        ' dialog has closed.
        prLista.Dialogo = True
        goGeral.ShowForm(Me, True)
        Return msArquivoSelecionado
    End Function

    ''' <summary>
    ''' Clears the grid and rebuilds it from the events of each stage. Only events with a stored
    ''' document number above 0 get a row. A Nothing stage list leaves the grid empty.
    ''' </summary>
    Private Sub Localizar(ByVal lCodProcesso As Long)
        prLista.LimpaLista()
        Using oServico As New GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDetalhesProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Dim oProcesso As New GpnDetalhesProcessoPenalidadeWS.processoPenalidadeED With {.codProcessoPenalidade = lCodProcesso, .codProcessoPenalidadeSpecified = True}
            Dim aEtapas() As GpnDetalhesProcessoPenalidadeWS.detalhesProcessoPenalidadeED = oServico.listaDetalhesProcessoOrdenadoPorEtapa(oProcesso, False)
            If aEtapas Is Nothing Then Return
            For Each oEtapa As GpnDetalhesProcessoPenalidadeWS.detalhesProcessoPenalidadeED In aEtapas
                If oEtapa.andamentoProcessoEDlista Is Nothing Then Continue For
                For Each oAndamento As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED In oEtapa.andamentoProcessoEDlista
                    If oAndamento.nroIntDocArmazenado <= 0 Then Continue For
                    ' ContaItens is read before any column is written, so it is the new row's
                    ' index. For example, with 3 rows present, all four values go to row 3.
                    Dim iLinha As Integer = prLista.ContaItens
                    prLista.AdicionaRegistro("Etapa", iLinha, IIf(oEtapa.etapaED Is Nothing, "", oEtapa.etapaED.descricao))
                    ' Shows "code - description", or only the code when the event carries no
                    ' description object.
                    prLista.AdicionaRegistro("Evento", iLinha, IIf(oAndamento.eventoED Is Nothing, CStr(oAndamento.codEvento), oAndamento.codEvento & " - " & oAndamento.eventoED.descricao))
                    prLista.AdicionaRegistro("Data", iLinha, oAndamento.dthEvento.ToString("dd/MM/yyyy"))
                    prLista.AdicionaRegistro("Documento", iLinha, CStr(oAndamento.nroIntDocArmazenado))
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Returns 0 when no row is selected; both handlers treat 0 or less as nothing to open or pick.
    ''' </summary>
    Private Function DocumentoSelecionado() As Integer
        If prLista.LinhaSelecionada < 0 Then Return 0
        Return CInt(prLista.Item("Documento", prLista.LinhaSelecionada))
    End Function

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            ' Opening goes through AbrirDocumentoArmazenado, which fetches the PDF and opens a
            ' timestamped copy in the temp folder; any error is reported through TrataErro.
            If texto = "btnAbrir" AndAlso DocumentoSelecionado() > 0 Then AbrirDocumentoArmazenado(DocumentoSelecionado())
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The chosen document is saved to the temp folder; its file is what the picker returns.
    ''' </summary>
    Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick
        Try
            If DocumentoSelecionado() <= 0 Then Return
            Using oServico As New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
                CGpnGen.gSubSetaDadosSessao(oServico)
                Dim oPdf As GpnDocumentoArmazenadoWS.pdfED = oServico.obtemDocumentoArmazenado(New GpnDocumentoArmazenadoWS.documentoArmazenadoED With {.nroIntDocArmazenado = DocumentoSelecionado(), .nroIntDocArmazenadoSpecified = True}, False)
                If oPdf Is Nothing OrElse String.IsNullOrEmpty(oPdf.pdfBase64) Then
                    goGeral.FunGen.Aviso("Documento não encontrado.", Nothing)
                    ' The dialog stays open, so the operator can choose another row or cancel.
                    bCancelaUnloadAutomatico = True
                    Return
                End If
                ' The name depends only on the document number, with no timestamp, so choosing the
                ' same document again writes to the same path.
                msArquivoSelecionado = CGpnGen.PastaTemp & "Documento_" & DocumentoSelecionado() & ".pdf"
                CGpnGen.SalvarArquivo(oPdf.pdfBase64, "Documento_" & DocumentoSelecionado() & ".pdf", msArquivoSelecionado)
            End Using
        Catch ex As Exception
            ' On any error the dialog is kept open instead of closing.
            bCancelaUnloadAutomatico = True
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
