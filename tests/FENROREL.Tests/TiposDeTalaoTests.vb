''' <summary>
''' The ticket-book types: a new type is stored and listed; the details of a stored one show who
''' included it and when.
''' </summary>
Public Class TiposDeTalaoTests

    ''' <summary>
    ''' Opens the ticket-book types screen through the module host and returns its list, not the
    ''' form. The form is the single one that appeared after the click, and callers recover it with
    ''' FindForm so that Using disposes it.
    ''' </summary>
    Private Shared Function AbreTipos() As JalsaRia.prLista
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu("mnuTEMTiposTalao")))
        Return Hospedeiro.Controle(Of JalsaRia.prLista)(Application.OpenForms.Cast(Of Form).Except(oAntes).Single(), "dtgTipoTalao")
    End Function

    Private Shared Function Descricoes(ByVal oLista As JalsaRia.prLista) As String()
        ' Gives one description per row, for indexes 0 to ContaItens - 1, with each row's entity
        ' cast to tipoTalaoED; an empty list gives an empty array.
        Return Enumerable.Range(0, oLista.ContaItens).Select(Function(i) CType(oLista.ItemED(i), FENROREL.SitTipoTalaoWS.tipoTalaoED).descricao).ToArray()
    End Function

    <Fact>
    Public Sub TipoNovoListado()
        Dim oLista = AbreTipos()
        Using oTela = oLista.FindForm()
            Dim sDialogos = Hospedeiro.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oNovo)
                    If TypeOf oNovo IsNot FENROREL.FrmTipoTalao Then Return False
                    ' Each pair is a control name and the text typed into it; windows other than
                    ' FrmTipoTalao were already turned away with False.
                    For Each oCampo In {({"txtDescricao", "TALAO MANUAL"}), ({"txtPrefixo", "TM"}), ({"txtQtdAit", "25"}), ({"txtQtdMinDisp", "2"}), ({"txtQtdMaxDisp", "8"})}
                        Hospedeiro.Controle(Of Control)(oNovo, oCampo(0)).Text = oCampo(1)
                    Next
                    Hospedeiro.ClicaDepois(oNovo, "btnOK")
                    Return True
                End Function)
            Assert.DoesNotContain("Erro", sDialogos)
            Assert.Contains("TALAO MANUAL", Descricoes(oLista))
        End Using
    End Sub

    <Fact>
    Public Sub DetalhesDeUmTipoGuardado()
        Dim oLista = AbreTipos()
        Using oTela = oLista.FindForm()
            ' The stored type is found by its description rather than its position, so the test
            ' doesn't rest on row order or on rows that other tests add.
            oLista.SelecionarLinha(Array.IndexOf(Descricoes(oLista), "TALAO ELETRONICO"))
            ' The open forms are taken again here because the types screen is already open; only
            ' the details window may be new.
            Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"))
            Assert.True(sDialogos = "", sDialogos)
            Using oDetalhes = Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
                Assert.Equal("Detalhes do Tipo de Talão [1]", oDetalhes.Text)
                Assert.Equal("TELTALIX/1234567", Hospedeiro.Controle(Of Control)(oDetalhes, "txtOperadorInc").Text)
                Assert.Equal("05/01/2026 09:00:00", Hospedeiro.Controle(Of Control)(oDetalhes, "txtDataIncluisao").Text)
            End Using
        End Using
    End Sub

End Class
