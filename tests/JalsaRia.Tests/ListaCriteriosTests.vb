''' <summary>
''' The list's criteria and status bar: Limpar (Ofício > Pesquisa Ofício's Condutor) and the count
''' of an empty list with totals (008's Totais por Devedor with a CPF not found).
''' </summary>
Public Class ListaCriteriosTests

    ' Limpar empties a criterion box and the record chosen in it, its Tag, which the search reads.
    <Fact>
    Public Sub LimparEsqueceORegistroEscolhido()
        Using oForm As New Form
            Dim oLista As New prLista With {.Dock = DockStyle.Fill, .TemCriterios = True, .AlturaCriterio = 150}
            Dim oCondutor As New prTextBox With {.Location = New Drawing.Point(20, 20)}
            oLista.Controls.Add(oCondutor)
            oForm.Controls.Add(oLista)
            oForm.Show()
            oCondutor.Text = "JOSE DA SILVA"
            oCondutor.Tag = 5001L

            oLista.LimpaCriterios()

            Assert.Equal("", oCondutor.Text)
            Assert.Null(oCondutor.Tag)
        End Using
    End Sub

    ' With totals on, an empty list counts no item (the totals row is not there to take off).
    <Fact>
    Public Sub ListaVaziaComTotaisContaZero()
        Using oForm As New Form
            Dim oLista As New prLista With {.Dock = DockStyle.Fill, .BarraStatus = True, .ContadorSingular = "devedor listado", .ContadorPlural = "devedores listados"}
            oForm.Controls.Add(oLista)
            oForm.Show()
            oLista.TotalizacaoAtiva = True
            oLista.LimpaLista()
            oLista.BarraStatus = True

            Dim oContador As Control = oLista.Controls.Find("lblStbItensNaLista", True).Single()
            Assert.Equal("0 devedores listados", oContador.Text)
        End Using
    End Sub

End Class
