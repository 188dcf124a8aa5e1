''' <summary>
''' Checks that filling a combo with organ types lists only the active types the service returns,
''' ends with two fixed entries, and selects an entry by its id. Two types, one active and one not,
''' are inserted through the service client before the combo is filled and read back.
''' </summary>
Public Class MontaComboTests

    <Fact>
    Public Sub MontaComboTipoOrgaoEncheOComboComOsTiposAtivosQueOServicoDevolve()
        Using oServidor = ModuloTeste.IniciaServicos(2)
            Dim oWS As New GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnTipoOrgaoOficial"))
            CGpnGen.gSubSetaDadosSessao(oWS)
            Dim oAtivo = oWS.inclui(New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED With {.descricao = "DEFENSORIA", .sigla = "DP", .indAtivo = "S"})
            oWS.inclui(New GpnTipoOrgaoOficialWS.tipoOrgaoOficialED With {.descricao = "EXTINTO", .sigla = "EX", .indAtivo = "N"})

            Using oForm As New Windows.Forms.Form
                Dim oCombo As New JalsaRia.prCombo
                oForm.Controls.Add(oCombo)

                CGpnGen.goMontaCombo.MontaComboTipoOrgao(oCombo, 0, True)

                Dim aDescricoes As New List(Of String)
                For i As Integer = 0 To oCombo.Count - 1
                    ' Each entry is read by selecting its index, so SelectedItem exposes that
                    ' entry's descricao.
                    oCombo.SelectedIndex = i
                    aDescricoes.Add(oCombo.SelectedItem.descricao)
                Next
                Assert.Contains("DEFENSORIA", aDescricoes)
                Assert.DoesNotContain("EXTINTO", aDescricoes)
                ' The last two entries must be CFC then Outros, after the service's types.
                Assert.Equal({"CFC", "Outros"}, aDescricoes.Skip(aDescricoes.Count - 2))
                ' The id the service gave the active type must select it and show its description.
                oCombo.Value = oAtivo.nroIntTipoOrgaoOficial
                Assert.Equal("DEFENSORIA", oCombo.Text)
            End Using
        End Using
    End Sub

End Class
