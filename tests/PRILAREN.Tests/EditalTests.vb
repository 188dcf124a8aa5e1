Imports System.Reflection

''' <summary>
''' Processo Penalidade > Edital: an edital ticked in the list is confirmed; the Documento of an
''' edital opens.
''' </summary>
Public Class EditalTests

    ' A click in the box of row iLinha of the list (its first cell, which is no text to edit)
    ' ticks or unticks it; the list's grid.
    Private Shared Function Marca(ByVal oLista As prLista, ByVal iLinha As Integer) As DataGridView
        Dim oGrade As DataGridView = Programa.Controle(Of DataGridView)(oLista, "dgvLista")
        Dim iMeio As Integer = oGrade.GetCellDisplayRectangle(0, iLinha, False).Height \ 2
        GetType(DataGridView).GetMethod("OnCellMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oGrade,
            {New DataGridViewCellMouseEventArgs(0, iLinha, 10, iMeio, New MouseEventArgs(MouseButtons.Left, 1, 10, iMeio, 0))})
        Return oGrade
    End Function

    ' The edital in preparation is ticked with a click in its box, drawn ticked, and confirmed:
    ' the service keeps it and the row shows it Confirmado (3).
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
            Dim oGrade As DataGridView = Marca(oLista, 0)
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

    ' Documento, on the stand-in's seed: the stored document of a published edital (2024/000001)
    ' and the preview of the open one (2026/000003) are written as PDF files.
    <Fact>
    Public Sub DocumentosDosEditais()
        Programa.Servidor()
        SoapServices.Registros.Carrega(Programa.Arquivo("Dados.xml"))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuEdital", "frmPesquisarEdital", sDialogos), "PrLista1")
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
            For Each iLinha As Integer In {0, 2}
                Dim sPdf As String = CGpnGen.PastaTemp() & CType(oLista.ItemED(iLinha), GpnEditalWS.editalED).nroIntEdital & ".pdf"
                IO.File.Delete(sPdf)
                Marca(oLista, iLinha)
                sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDocumento"))
                Marca(oLista, iLinha)
                Assert.True(IO.File.Exists(sPdf) AndAlso IO.File.ReadAllText(sPdf).StartsWith("%PDF"), sDialogos)
            Next
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
