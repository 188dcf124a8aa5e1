' Lists sectors from the GpnSetor web service in a paged grid and opens frmSetor to create, edit
' or view one. Localizar fetches rows, appends them to PrLista and keeps miContinuacao as the
' offset of the next active page, which the footer button loads. HabilitarBotoes sets the menu
' state after each fetch and each selection change. Event handlers pass errors to TrataErro, while
' the other methods rethrow them wrapped with the same message.
Imports ZALVORO.gpnBaseWS
Imports ZALVORO
Imports JalsaRia.CFunGen
Imports ZALVORO.GpnSetorWS

Public Class frmListaSetor
    ''' <summary>
    ''' Page size for active sectors; a page of exactly this many rows is taken to mean more may
    ''' follow.
    ''' </summary>
    Private Const miQtdReg As Integer = 200
    ''' <summary>
    ''' Offset of the next active page, reset to 0 on a fresh listing and raised by miQtdReg after
    ''' each active page that returns rows.
    ''' </summary>
    Private miContinuacao As Integer = 0

    Public Sub New()

        ' Chamada requerida pelo Windows Form Designer.
        InitializeComponent()

        Try
            ' Each permission code matches the mode letter PrLista_MenuClick passes to
            ' frmSetor.CarregaForm for the same button.
            PrLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "SETOR", "I")
            PrLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "SETOR", "D")
            PrLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "SETOR", "A")

            Localizar(False)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub PrLista_MenuClick(ByRef texto As String) Handles PrLista.MenuClick

        Try
            Dim Setor As New frmSetor
            Dim e As New GpnSetorWS.setorED


            Select Case texto
                Case "btnAtualizar"
                    Localizar(False)
                Case "btnRodape"
                    Localizar(True)
                Case "btnNovo"

                    ' The form fills the new setorED, which is added to the grid only when
                    ' CarregaForm returns True.
                    If Setor.CarregaForm(e, "I") Then
                        PrLista.AddElemento(e, True)
                    End If

                Case "btnEditar"

                    e = PrLista.LinhaSelecionada(0).Tag

                    ' The same selected row is refreshed only when CarregaForm returns True.
                    If Setor.CarregaForm(e, "A") Then
                        PrLista.AtualizaElemento(e, PrLista.LinhaSelecionada, True)
                    End If

                Case "btnDetalhes"

                    e = PrLista.LinhaSelecionada(0).Tag

                    Setor.CarregaForm(e, "D")

                Case Else
            End Select

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub Localizar(ByVal bMais As Boolean, Optional buscaInativos As Boolean = False)

        Try


            Dim gpn As New GpnSetorRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnSetor"))
            CGpnGen.gSubSetaDadosSessao(gpn)

            Dim setorArray() As GpnSetorWS.setorED
            Dim setor As New GpnSetorWS.setorED
            Dim plista As New GpnSetorWS.propriedadesLista

            ' Sorts by sector number, then by description, both ascending.
            ReDim plista.ordenacao(1)

            plista.ordenacao(0) = New GpnSetorWS.ordem
            plista.ordenacao(0).propriedade = "nroIntSetor"
            plista.ordenacao(0).crescente = True

            plista.ordenacao(1) = New GpnSetorWS.ordem
            plista.ordenacao(1).propriedade = "descricao"
            plista.ordenacao(1).crescente = True

            ' Loading more or listing inactives keeps the rows already shown; only a plain active
            ' refresh clears them and restarts at offset 0.
            If Not bMais And Not buscaInativos Then
                PrLista.LimpaLista()
                miContinuacao = 0
            End If

            ' Inactive sectors are fetched without primeiro or quantidade, so that request has no
            ' paging, and the offset advances only for active pages.
            If buscaInativos Then
                setor.indAtivo = "N"
            Else
                setor.indAtivo = "S"

                plista.primeiro = miContinuacao
                plista.quantidade = miQtdReg
            End If

            ' The Finally closes the client even when lista throws.
            Try
                setorArray = gpn.lista(setor, plista)
            Finally
                CGpnGen.FechaCliente(gpn)
            End Try

            If Not setorArray Is Nothing Then
                PrLista.AddElemento(setorArray, True)
                If Not buscaInativos Then
                    ' Example: offset 0 becomes 200; if the call returned 200 rows the footer
                    ' button stays on, if 150 it turns off.
                    miContinuacao = miContinuacao + miQtdReg

                    PrLista.BotaoRodapeEnable = (miQtdReg = setorArray.Length)
                End If

                HabilitarBotoes()
            Else
                HabilitarBotoes()

                If Not buscaInativos Then PrLista.BotaoRodapeEnable = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub HabilitarBotoes()

        Try

            Dim bContemLinhasGrid As Boolean = PrLista.DgvListaNroRegistros > 0

            ' New stays available on an empty grid; the others need at least one row.
            PrLista.ItemMenu("btnNovo").Enabled = True
            PrLista.ItemMenu("btnImprimir").Enabled = bContemLinhasGrid
            PrLista.ItemMenu("btnDetalhes").Enabled = bContemLinhasGrid
            PrLista.ItemMenu("btnEditar").Enabled = bContemLinhasGrid

            If PrLista.LinhaSelecionada > -1 Then
                PrLista.ItemMenu("btnDetalhes").Enabled = bContemLinhasGrid
                ' With a row selected, editing also needs its situacao column to read "Ativo".
                PrLista.ItemMenu("btnEditar").Enabled = (bContemLinhasGrid And PrLista.Item("situacao", PrLista.LinhaSelecionada) = "Ativo")
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub PrLista_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PrLista.SelectionChanged
        Try
            HabilitarBotoes()
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub chkInativos_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkInativos.CheckedChanged
        Try
            ' Unchecking starts a fresh active listing that clears the grid and resets the offset.
            If chkInativos.Checked = True Then
                Localizar(False, True)
            Else
                Localizar(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
