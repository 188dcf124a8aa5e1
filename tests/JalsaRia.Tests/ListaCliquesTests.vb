Imports System.Reflection

''' <summary>
''' The list's clicks and side buttons: a cell click that keeps the column's history, a row-header
''' click that prepares a drag, and the Localizar button of a dialog without Ajuda.
''' </summary>
Public Class ListaCliquesTests

    Private Shared Function Grade(ByVal oLista As prLista) As DataGridView
        Return CType(oLista.Controls.Find("dgvLista", True).Single(), DataGridView)
    End Function

    ' Raises the grid's own event, as a click of the user does.
    Private Shared Sub Dispara(ByVal oGrade As DataGridView, ByVal sEvento As String, ByVal oArgs As EventArgs)
        GetType(DataGridView).GetMethod("On" & sEvento, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {oArgs.GetType()}, Nothing).Invoke(oGrade, {oArgs})
    End Sub

    ' A cell click keeps the value in the history its column names (Historico_PRCombos): the grid's
    ' column, found by name, also where the list counts from one or holds a header band's parent.
    <Theory>
    <InlineData(False, False)>
    <InlineData(True, True)>
    Public Sub CliqueNaCelulaGuardaOHistoricoDaColuna(ByVal bCabecalhoMultiLinha As Boolean, ByVal bBaseZero As Boolean)
        Dim sHistorico As String = "TesteCliqueLista" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using oForm As New Form
            Dim oLista As New prLista With {.Dock = DockStyle.Fill}
            oForm.Controls.Add(oLista)
            oForm.Show()
            oLista.CabecalhoMultiLinha = bCabecalhoMultiLinha
            oLista.LinhaColunaBaseZERO = bBaseZero
            Dim oPlaca As ColunaED = prListaTests.Coluna("placa", If(bCabecalhoMultiLinha, "veiculo", ""))
            oPlaca.Historico_PRCombos = sHistorico
            If bCabecalhoMultiLinha Then
                oLista.Colunas.AddRange(New ColunaED() {prListaTests.Coluna("veiculo"), oPlaca, prListaTests.Coluna("nome", "veiculo")})
            Else
                oLista.Colunas.AddRange(New ColunaED() {oPlaca, prListaTests.Coluna("nome")})
            End If
            Dim iPrimeira As Integer = If(bBaseZero, 0, 1)
            oLista.AdicionaRegistro("placa", iPrimeira, "ABC1234")
            oLista.AdicionaRegistro("nome", iPrimeira, "JOSE DA SILVA")

            Dim oGrade As DataGridView = Grade(oLista)
            Dim sDialogos As String = JanelasTests.FechaDialogos(Sub() Dispara(oGrade, "CellClick", New DataGridViewCellEventArgs(oGrade.Columns("placa").Index, 0)))

            Assert.Equal("", sDialogos)
            Assert.Equal({"ABC1234"}, New cComboHistorico().CarregaHistorico(sHistorico))
            Call New cComboHistorico().LimpaHistorico(sHistorico)
        End Using
    End Sub

    ' With drop on, a press on a row's header selects that row and prepares its drag.
    <Fact>
    Public Sub CliqueNoCabecalhoDaLinhaPreparaOArrasto()
        Using oForm As New Form With {.Size = New Drawing.Size(600, 400)}
            Dim oLista As New prLista With {.Dock = DockStyle.Fill, .AllowDrop = True}
            oForm.Controls.Add(oLista)
            oForm.Show()
            oLista.Colunas.AddRange(New ColunaED() {prListaTests.Coluna("nome")})
            oLista.AdicionaRegistro("nome", 0, "a")
            oLista.AdicionaRegistro("nome", 1, "b")
            Dim oItens As ArrayList = Nothing
            AddHandler oLista.ListaDragLeave, Sub(sender As Object, e As prLista.ListaDragLeaveEventArgs) oItens = e.Info.Itens

            Dim oGrade As DataGridView = Grade(oLista)
            Dim oCabecalho As Drawing.Rectangle = oGrade.GetCellDisplayRectangle(-1, 1, False)
            Dim oPonto As New Drawing.Point(oCabecalho.Left + oCabecalho.Width \ 2, oCabecalho.Top + oCabecalho.Height \ 2)
            Assert.Equal(DataGridViewHitTestType.RowHeader, oGrade.HitTest(oPonto.X, oPonto.Y).Type)
            Dim sDialogos As String = JanelasTests.FechaDialogos(Sub() Dispara(oGrade, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, oPonto.X, oPonto.Y, 0)))

            Assert.Equal("", sDialogos)
            Assert.Equal({1}, oItens.Cast(Of Integer))
            Assert.True(oGrade.Rows(1).Selected)
        End Using
    End Sub

    ' A dialog without Ajuda puts Localizar under Cancelar, as far below it as it goes under Ajuda
    ' when Ajuda is shown.
    <Fact>
    Public Sub DialogoSemAjudaPoeLocalizarAbaixoDeCancelar()
        Using oForm As New Form With {.Size = New Drawing.Size(600, 400)}
            Dim oLista As New prLista With {.Dock = DockStyle.Fill, .TemCriterios = True, .AlturaCriterio = 150}
            oForm.Controls.Add(oLista)
            oForm.Show()
            oLista.BotaoLocalizarVisible = True
            oLista.BotoesFecharAjuda = True
            oLista.Dialogo = True
            Dim oBotao As Func(Of String, Control) = Function(sNome) oLista.Controls.Find(sNome, True).Single()
            Dim iEspaco As Integer = oBotao("btnLocalizar").Top - oBotao("btnAjuda").Bottom

            oLista.BotoesFecharAjuda = False

            Assert.False(oBotao("btnAjuda").Visible)
            Assert.True(oBotao("btnLocalizar").Visible)
            Assert.Equal(oBotao("btnCancelar").Bottom + iEspaco, oBotao("btnLocalizar").Top)
        End Using
    End Sub

End Class
