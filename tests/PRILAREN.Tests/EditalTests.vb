Imports System.Reflection

''' <summary>
''' Processo Penalidade > Edital: an edital ticked in the list is confirmed.
''' </summary>
Public Class EditalTests

    ' The edital in preparation is ticked with a click in its box (the row's first cell, which is
    ' no text to edit), drawn ticked, and confirmed: the service keeps it and the row shows it
    ' Confirmado (3).
    <Fact>
    Public Sub EditalMarcadoEConfirmado()
        Programa.Servidor()
        SoapServices.Registros.Carrega(Dados.Com("Edital",
            <servico nome="GpnEdital">
                <editalED><anoEdital>2026</anoEdital><clientePublicacao>IMPRENSA OFICIAL</clientePublicacao><codEditalFormatado>2026/000003</codEditalFormatado>
                    <codGddSituacEdital>1</codGddSituacEdital><nroIntEdital>3</nroIntEdital><seqEdital>3</seqEdital><siglaSistema>GPN</siglaSistema></editalED>
            </servico>))

        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuEdital", "frmPesquisarEdital", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oTela, "PrLista1")
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
            Assert.Equal(1, oLista.ContaItens())
            Dim oGrade As DataGridView = Programa.Controle(Of DataGridView)(oLista, "dgvLista")
            Dim iMeio As Integer = oGrade.GetCellDisplayRectangle(0, 0, False).Height \ 2
            GetType(DataGridView).GetMethod("OnCellMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oGrade,
                {New DataGridViewCellMouseEventArgs(0, 0, 10, iMeio, New MouseEventArgs(MouseButtons.Left, 1, 10, iMeio, 0))})
            Assert.True(oLista.ItemChecked(0))
            Assert.True(oGrade.Columns(0).Width >= 18)
            oGrade.CurrentCell = oGrade(0, 0)
            Assert.False(oGrade.BeginEdit(True))
            oGrade.DrawToBitmap(New Drawing.Bitmap(oGrade.Width, oGrade.Height), New Drawing.Rectangle(0, 0, oGrade.Width, oGrade.Height))

            Assert.True(oLista.ItemMenu("btnConfirmar").Enabled)
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnConfirmar"))
            Assert.Contains("Edital Confirmado com Sucesso.", sDialogos)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnEdital.confirmaEdital: set codGddSituacEdital=3 on 1 record(s)"))
            Assert.Equal(3S, CType(oLista.ItemED(0), GpnEditalWS.editalED).codGddSituacEdital)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
