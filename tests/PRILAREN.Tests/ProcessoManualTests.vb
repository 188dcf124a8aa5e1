Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' The cases registered by hand: Novo records one in the panel of its type (a type instaurated by
''' hand), Cancelar cancels a manual case with a motive. The stand-in holds, besides Dados, a driver,
''' a type of that kind, the lists its panel offers, and the manual case 1005 with its case.
''' </summary>
Public Class ProcessoManualTests

    Private Const CodManual As Long = 1005

    ' Dados with the records of the manual cases, as the stand-in's data file.
    Private Shared Function ComProcessoManual() As String
        Return Dados.Com("Manual",
            <servico nome="GpnCondutor">
                <condutorGpnED><codIndiv>5009</codIndiv><nome>ANA PEREIRA</nome><registro>11223344556</registro></condutorGpnED>
            </servico>,
            <servico nome="GpnTipoProcessoPenalidade">
                <tipoProcessoPenalidadeED><codTpProcPenl>13</codTpProcPenl><descricao>MEDIDA ADMINISTRATIVA - EXAMES</descricao><indAtivo>S</indAtivo><tpInstauracao>2</tpInstauracao></tipoProcessoPenalidadeED>
            </servico>,
            <servico nome="GpnVara">
                <varaED><descricao>1A VARA CIVEL</descricao><indAtivo>S</indAtivo><nroIntTipoOrgaoOficial>1</nroIntTipoOrgaoOficial><nroIntVara>1</nroIntVara></varaED>
            </servico>,
            <servico nome="GpnTipoOrgaoOficial">
                <tipoOrgaoOficialED><descricao>PODER JUDICIARIO</descricao><indAtivo>S</indAtivo><nroIntTipoOrgaoOficial>1</nroIntTipoOrgaoOficial><sigla>PJ</sigla></tipoOrgaoOficialED>
            </servico>,
            <servico nome="GpnMotivoCancelamentoPenalidade">
                <motivoCancelamentoPenalidadeED><descricao>ERRO DE CADASTRO</descricao><indAtivo>S</indAtivo><nroIntMotCancelPenl>1</nroIntMotCancelPenl></motivoCancelamentoPenalidadeED>
            </servico>,
            <servico nome="GpnProcessoPenalidade">
                <processoPenalidadeED><codGddSituacPenl>1</codGddSituacPenl><codIndivKgid251>5009</codIndivKgid251><codProcessoPenalidade><%= CodManual %></codProcessoPenalidade><codTpProcPenl>13</codTpProcPenl><codigoProcessoFormatado>1005/2026</codigoProcessoFormatado></processoPenalidadeED>
            </servico>,
            <servico nome="GpnProcessoPenalidadeManual">
                <processoPenalidadeManualED><codProcessoPenalidade><%= CodManual %></codProcessoPenalidade><codTpProcPenl>13</codTpProcPenl><nroIntProcPenlManual>3</nroIntProcPenlManual>
                    <processoPenalidadeED><codIndivKgid251>5009</codIndivKgid251><codProcessoPenalidade><%= CodManual %></codProcessoPenalidade><codTpProcPenl>13</codTpProcPenl></processoPenalidadeED>
                </processoPenalidadeManualED>
            </servico>)
    End Function

    ' Novo: the driver is picked by his licence; the type chosen opens its panel; OK with the
    ' measure typed records its penalty and the case's inclusion, with the manual record of the
    ' driver's case.
    <Fact>
    Public Sub NovoRegistraOProcessoManual()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(ComProcessoManual())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            Dim iLog As Integer = Programa.Chamadas().Length

            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmPesquisaCondutor"
                            Programa.LocalizaCondutor(j, "Cnh", "11223344556")
                            Programa.ClicaDepois(Programa.Controle(Of prLista)(j, "PrLista1"), "btnFechar")
                        Case "frmPainelProcesso"
                            Dim oTipo As prCombo = Programa.Primeiro(Of prCombo)(j)
                            oTipo.SelectedIndex = oTipo.IndexOfText("MEDIDA ADMINISTRATIVA - EXAMES")
                            Dim oPena As prCombo = Programa.Controle(Of prCombo)(j, "prTipoPena")
                            oPena.SelectedIndex = oPena.IndexOfText("Exames")
                            Programa.Controle(Of CheckBox)(j, "chkExMedico").Checked = True
                            Dim oPagamento As prCombo = Programa.Controle(Of prCombo)(j, "PrPagtoMedico")
                            oPagamento.SelectedIndex = oPagamento.IndexOfText("Isento")
                            Programa.ClicaDepois(j, "btnOK")
                        Case Else
                            Return False
                    End Select
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Processo Penalidade incluído com sucesso."), sDialogos)
            Dim asChamadas As String() = Programa.Chamadas(iLog)
            Assert.Contains(asChamadas, Function(l) l.Contains("GpnPenaCnh.consultaCadastradaOuInclui: stored") AndAlso l.Contains("indExames=S"))
            Assert.Contains(asChamadas, Function(l) l.Contains("codigoEventoEnum=INCLUSAO_PROCESSO") AndAlso l.Contains("kept its processoPenalidadeManualED") AndAlso l.Contains("codIndivKgid251=5009"))
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Cancelar on a manual case: with the motive chosen, the case its manual record gives is
    ' cancelled (the service of the cases holds it).
    <Fact>
    Public Sub CancelarProcessoManual()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(ComProcessoManual())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            Dim oProcesso As pesquisaProcessoED = Dados.Processo()
            oProcesso.codProcessoPenalidade = CodManual
            oLista.AddElemento(oProcesso, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim iLog As Integer = Programa.Chamadas().Length

            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnCancelarProc"),
                Function(j)
                    If j.GetType.Name <> "frmCancelarProcessoPenalidadeManual" Then Return False
                    Programa.Controle(Of prCombo)(j, "prMotivoCancelamento").SelectedIndex = Programa.Controle(Of prCombo)(j, "prMotivoCancelamento").IndexOfText("ERRO DE CADASTRO")
                    Programa.ClicaDepois(j, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Processo Penalidade Manual cancelado com sucesso."), sDialogos)
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnProcessoPenalidadeManual.cancelaProcessoPenalidadeManual: ") AndAlso
                                                       (l.Contains("removed processoPenalidadeED{") OrElse l.Contains("marked processoPenalidadeED{")) AndAlso l.Contains("codProcessoPenalidade=1005"))
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
