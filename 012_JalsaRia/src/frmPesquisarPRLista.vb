' Search dialog for a prLista. The column box lists an "all columns" entry followed by the
' supplied grid columns. Each click passes the text, the chosen column and the option boxes to
' PesquisarItem, starting from miLinhaInicial and wrapping to row 0 once before reporting a miss.
Partial Public Class frmPesquisarPRLista
    Private moPrLista As prLista
    ''' <summary>
    ''' Start row for the next search. It is reset to 0 when grouping and after a miss, so the
    ''' following search begins at the top.
    ''' </summary>
    Private miLinhaInicial As Integer = 0

    Public Sub New(ByRef oPrLista As prLista, ByVal oColunas As DataGridViewColumnCollection)
        MyBase.New()

        InitializeComponent()

        Try
            moPrLista = oPrLista
            cboColunas.Clear()
            cboColunas.DisplayMember = "HeaderText"
            cboColunas.ValueMember = "Name"

            Dim oLista As New List(Of DataGridViewColumn)
            ' A standalone column that belongs to no grid. Its Name is what cboColunas.Value
            ' returns when it is chosen, and being at index 0 makes it the default selection.
            Dim oColuna As New DataGridViewColumn
            oColuna.Name = "Todas as colunas"
            oColuna.HeaderText = "Todas as colunas"

            oLista.Add(oColuna)
            For Each oColuna In oColunas
                oLista.Add(oColuna)
            Next

            cboColunas.AddItem(oLista.ToArray)

            cboColunas.SelectedIndex = 0
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        Try
            If txtTexto.Text.Trim = "" Then
                MsgBox("Informe uma texto para pesquisar.", MsgBoxStyle.Information)
                Exit Sub
            End If

            If cboColunas.Value = "" Then
                MsgBox("Selecione uma coluna para pesquisar.", MsgBoxStyle.Information)
                Exit Sub
            End If

            If chkAgrupar.Checked Then
                miLinhaInicial = 0
            End If

            ' A failed search from the current start row is retried once from row 0, so matches
            ' above that row are still found. For example, starting at row 10 with the only match
            ' at row 3, the first call fails and the second finds it.
            If moPrLista.PesquisarItem(txtTexto.Text.Trim, cboColunas.Value, chkPalavraInteira.Checked, chkDifMaiusMinus.Checked, chkConsiderarAcentuacao.Checked, chkAgrupar.Checked, miLinhaInicial) = False Then
                miLinhaInicial = 0
                If moPrLista.PesquisarItem(txtTexto.Text.Trim, cboColunas.Value, chkPalavraInteira.Checked, chkDifMaiusMinus.Checked, chkConsiderarAcentuacao.Checked, chkAgrupar.Checked, miLinhaInicial) = False Then
                    MsgBox("Texto não localizado.", MsgBoxStyle.Information)
                    miLinhaInicial = 0
                End If
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub chkAgrupar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAgrupar.CheckedChanged
        Try
            If chkAgrupar.Checked Then
                btnLocalizar.Text = "Agrupar"
            Else
                btnLocalizar.Text = "Localizar Próxima"
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
