' Collects pairs of recolhimento sequence and reason into a list view, then sends one cancellation
' request per row to the GpnCnh web service. Adding a row needs both fields filled in and rejects
' a sequence already listed. Confirming needs at least one row, creates the client, applies
' session data and calls cancelaRecolhimentoCnhHAB for each row. The outcome of each call, OK or
' the error message, is gathered into text shown on the second tab, and the client is closed in a
' Finally block.
Imports JalsaRia
Imports ZALVORO

Public Class frmCancelaRecohimentoCnh

#Region "Formulario"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            lvItems.View = View.Details
            lvItems.GridLines = True
            lvItems.Sorting = System.Windows.Forms.SortOrder.Ascending
            lvItems.Columns.Clear()
            ' A width of -2 sizes the column to fit its header text.
            lvItems.Columns.Add("Seq. Recolhe", -2, HorizontalAlignment.Left)
            lvItems.Columns.Add("Motivo", -2, HorizontalAlignment.Left)
            LimparCamposSolicitacao()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Rotinas"
    Private Sub LimparCamposSolicitacao()
        Try
            lvItems.Items.Clear()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Function ValidarCampos() As Boolean
        Try
            ' Keeps the confirm action from opening a service client when there is nothing to
            ' send.
            If lvItems.Items.Count = 0 Then
                goGeral.FunGen.Aviso("Informar ao menos um Seq. Recolhe.")
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Ações"

    Private Sub btnAdicionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            If prSeqRecolhe.Text.Trim.Length > 0 Then
                If prMotivo.Text.Trim.Length > 0 Then
                    Dim listItem As ListViewItem = Nothing
                    ' The count check comes first because FindItemWithText with a start index of 0
                    ' throws on an empty list.
                    If lvItems.Items.Count > 0 Then
                        ' Exact, non-prefix match that also searches sub-items, starting at the
                        ' first row.
                        listItem = lvItems.FindItemWithText(prSeqRecolhe.Text.Trim.ToString, True, 0, False)
                    End If
                    If Not listItem Is Nothing Then
                        goGeral.FunGen.Aviso("Seq. Recolhe já cadastrado.")
                        prSeqRecolhe.Focus()
                    Else
                        Dim lv As New ListViewItem(prSeqRecolhe.Text.Trim.ToString)
                        ' The fixed prefix added here is part of the motivo sent to the service
                        ' later.
                        lv.SubItems.Add("RECOLHIMENTO Cancelado via sistema - " & prMotivo.Text.Trim)
                        lvItems.Items.Add(lv)
                        prSeqRecolhe.Text = String.Empty
                        prMotivo.Text = String.Empty
                        prSeqRecolhe.Focus()
                    End If
                Else
                    goGeral.FunGen.Aviso("Informe o Motivo.", prMotivo)
                    prMotivo.Focus()
                End If
            Else
                goGeral.FunGen.Aviso("Informe o Seq. Recolhe.", prSeqRecolhe)
                prSeqRecolhe.Focus()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOk.OKClick
        Dim gSrvWs As GpnCnhWS.GpnCnhRNImplClient = Nothing
        Try
            If Not ValidarCampos() Then Exit Sub
            gSrvWs = New GpnCnhWS.GpnCnhRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnCnh"))
            CGpnGen.gSubSetaDadosSessao(gSrvWs)

            '--
            Dim Resultado As String = String.Empty
            For c As Integer = 0 To lvItems.Items.Count - 1
                Dim EdRecolhimentoCnh As New GpnCnhWS.recRecolhimentoCnhCobolED
                ' A non-numeric sequence throws here, outside the inner Try, so the outer handler
                ' stops the remaining rows and no results are shown.
                EdRecolhimentoCnh.seqRecolh = CLng(lvItems.Items(c).Text)
                ' The Specified flags make the serializer send these value fields, with codApreen
                ' and tipoMot sent as zero.
                EdRecolhimentoCnh.seqRecolhSpecified = True
                EdRecolhimentoCnh.codApreen = 0
                EdRecolhimentoCnh.codApreenSpecified = True
                EdRecolhimentoCnh.tipoMot = 0
                EdRecolhimentoCnh.tipoMotSpecified = True
                EdRecolhimentoCnh.motivo = lvItems.Items(c).SubItems(1).Text
                Try
                    ' A failing call is caught per row, so its error is recorded and the loop
                    ' continues with the next row.
                    gSrvWs.cancelaRecolhimentoCnhHAB(EdRecolhimentoCnh)
                    Resultado &= "SEQ-RECOLH " & lvItems.Items(c).Text & " - OK" & vbCrLf & vbCrLf
                Catch ex As Exception
                    Resultado &= "SEQ-RECOLH " & lvItems.Items(c).Text & " - ERRO - " & ex.Message.Trim & vbCrLf & vbCrLf
                End Try
            Next

            txtResultado.Text = Resultado
            ' Switches to the tab that holds the result text.
            tbcSolicitacaoEvtAuto.SelectedIndex = 1
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            ' This also runs after the early exit on failed validation, when the client is still
            ' Nothing.
            CGpnGen.FechaCliente(gSrvWs)
        End Try
    End Sub

    Private Sub btnLimparSolicitacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimparSolicitacao.Click
        lvItems.Items.Clear()
    End Sub

#End Region

End Class
