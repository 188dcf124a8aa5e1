Imports System.Xml.Linq
Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' The cases registered by hand: Novo records one in the panel of its type (a type instaurated by
''' hand), Cancelar cancels a manual case with a motive, Editar records what was altered. The
''' stand-in holds, besides Dados, a driver, a type of that kind, the lists its panel offers, and the
''' manual case 1005 with its case (Editar's, the seed's and its own).
''' </summary>
Public Class ProcessoManualTests

    ''' <summary>
    ''' Code of the manual case written by ComProcessoManual; CancelarProcessoManual puts it on the
    ''' listed row, so the cancel call it checks must name codProcessoPenalidade=1005.
    ''' </summary>
    Private Const CodManual As Long = 1005

    ' Dados with the records of the manual cases, as the stand-in's data file.
    Private Shared Function ComProcessoManual() As String
        ' Adds to Dados one section per service, keyed by its nome, holding the records that
        ' service answers with. Case 1005 is written twice, as a plain case and inside its manual
        ' record (nroIntProcPenlManual 3), and both copies point to driver 5009 through
        ' codIndivKgid251, the driver whose registro the Novo test searches by.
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
            ' Loaded after Abre, so these records replace the default ones for this test only; the
            ' Finally block reloads Dados.Arquivo() so later tests start from the default records
            ' again.
            SoapServices.Registros.Carrega(ComProcessoManual())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            ' Count of calls logged so far; Chamadas(iLog) then returns only the calls made by the
            ' clicks below, not those made while opening the search screen.
            Dim iLog As Integer = Programa.Chamadas().Length

            ' Every window opened during the click is passed to the function; a window it answers
            ' False for is left to FechaDialogos, whose returned text holds the dialogs it closed
            ' and is then searched for the success message.
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmPesquisaCondutor"
                            ' The driver search opens first; the licence number is driver 5009's
                            ' registro, so the case is created for that driver.
                            Programa.LocalizaCondutor(j, "Cnh", "11223344556")
                            Programa.ClicaDepois(Programa.Controle(Of prLista)(j, "PrLista1"), "btnFechar")
                        Case "frmPainelProcesso"
                            ' The type combo is found as the panel's first prCombo rather than by
                            ' name, and is picked by its description text, not its index.
                            Dim oTipo As prCombo = Programa.Primeiro(Of prCombo)(j)
                            oTipo.SelectedIndex = oTipo.IndexOfText("MEDIDA ADMINISTRATIVA - EXAMES")
                            Dim oPena As prCombo = Programa.Controle(Of prCombo)(j, "prTipoPena")
                            oPena.SelectedIndex = oPena.IndexOfText("Exames")
                            ' Only the medical exam is ticked and marked exempt, which is what
                            ' makes the stored penalty carry indExames=S in the assertion below.
                            Programa.Controle(Of CheckBox)(j, "chkExMedico").Checked = True
                            Dim oPagamento As prCombo = Programa.Controle(Of prCombo)(j, "PrPagtoMedico")
                            oPagamento.SelectedIndex = oPagamento.IndexOfText("Isento")
                            Programa.ClicaDepois(j, "btnOK")
                        Case Else
                            ' Any other window, such as a message box, is left to FechaDialogos so
                            ' that its text reaches sDialogos.
                            Return False
                    End Select
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Processo Penalidade incluído com sucesso."), sDialogos)
            Dim asChamadas As String() = Programa.Chamadas(iLog)
            ' Both calls must appear among this test's calls: the penalty stored with its exams
            ' flag, and the inclusion event whose log shows the manual record kept with driver
            ' 5009.
            Assert.Contains(asChamadas, Function(l) l.Contains("GpnPenaCnh.consultaCadastradaOuInclui: stored") AndAlso l.Contains("indExames=S"))
            Assert.Contains(asChamadas, Function(l) l.Contains("codigoEventoEnum=INCLUSAO_PROCESSO") AndAlso l.Contains("kept its processoPenalidadeManualED") AndAlso l.Contains("codIndivKgid251=5009"))
        Finally
            oMDI.Dispose()
            ' Restores the default records even when an assertion above failed, since the records
            ' are loaded into a shared service for every test.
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
            ' The default case from Dados.Processo with only its code replaced by 1005, so
            ' Cancelar acts on the manual case of ComProcessoManual.
            Dim oProcesso As pesquisaProcessoED = Dados.Processo()
            oProcesso.codProcessoPenalidade = CodManual
            oLista.AddElemento(oProcesso, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            ' Taken after the selection, so the check below only sees calls made by the
            ' cancellation.
            Dim iLog As Integer = Programa.Chamadas().Length

            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnCancelarProc"),
                Function(j)
                    If j.GetType.Name <> "frmCancelarProcessoPenalidadeManual" Then Return False
                    ' ERRO DE CADASTRO is the one cancellation motive in the loaded records.
                    Programa.Controle(Of prCombo)(j, "prMotivoCancelamento").SelectedIndex = Programa.Controle(Of prCombo)(j, "prMotivoCancelamento").IndexOfText("ERRO DE CADASTRO")
                    Programa.ClicaDepois(j, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Processo Penalidade Manual cancelado com sucesso."), sDialogos)
            ' The service may either remove the case or mark it; the test accepts either log text,
            ' as long as it names case 1005.
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnProcessoPenalidadeManual.cancelaProcessoPenalidadeManual: ") AndAlso
                                                       (l.Contains("removed processoPenalidadeED{") OrElse l.Contains("marked processoPenalidadeED{")) AndAlso l.Contains("codProcessoPenalidade=1005"))
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Editar records a field altered alone: the observation of the administrative measure 1003
    ' (the seed's, its origin cleared, so the observation is typed, not made, and the flag of its
    ' benefit stored, so nothing else counts as altered), and the description of the fact of the
    ' serious accident 1010 (a suspension: no exams and no description stored).
    <Fact>
    Public Sub EditarRegistraOCampoAlterado()
        ' Starts from the service's own seed file rather than Dados, edits it in memory and saves
        ' a copy, so the seed file itself is never changed; Single throws unless exactly one
        ' manual record of case 1003 exists.
        Dim oSemente As XElement = XElement.Load(Programa.Arquivo("Dados.xml"))
        Dim oMedida As XElement = oSemente.Descendants("processoPenalidadeManualED").Single(Function(m) m.Element("codProcessoPenalidade").Value = "1003")
        oMedida.Element("nroIntOrigemMedAdm").Remove()
        ' The flag is placed right after indRecolhimento, among the record's other flags.
        oMedida.Element("indRecolhimento").AddAfterSelf(<indRequerDthCessacao>S</indRequerDthCessacao>)
        ' The same elements fill both penaCnhJudicialED and penaCnhResultante below; since they
        ' already have a parent, XML literals copy them each time, so both records get their own
        ' six-month suspension with indExames N.
        Dim oPena = <pena><indExames>N</indExames><indPrazoIndeterminado>N</indPrazoIndeterminado><indSuspensao>S</indSuspensao><qtdMesSuspensao>6</qtdMesSuspensao></pena>.Elements()
        ' Case 1010 of type 25 is inserted right after case 1003's record, with its external
        ' document, its court and driver 5001.
        oMedida.AddAfterSelf(
            <processoPenalidadeManualED><codProcessoPenalidade>1010</codProcessoPenalidade><codTpProcPenl>25</codTpProcPenl>
                <documentoExternoED><dthDoc>2026-03-12T00:00:00</dthDoc><nroDoc>OFICIO 9/2026</nroDoc><nroIntTpDocExterno>1</nroIntTpDocExterno><nroProcesso>0012345-67.2026</nroProcesso><nroProtocolo>20261234567</nroProtocolo>
                    <tipoDocumentoExternoED><descricao>LAUDO MEDICO</descricao><indAtivo>S</indAtivo><nroIntTpDocExterno>1</nroIntTpDocExterno></tipoDocumentoExternoED>
                    <varaED><descricao>1A VARA CRIMINAL</descricao><indAtivo>S</indAtivo><nroIntTipoOrgaoOficial>1</nroIntTipoOrgaoOficial><nroIntVara>1</nroIntVara></varaED></documentoExternoED>
                <nroIntProcPenlManual>4</nroIntProcPenlManual><penaCnhJudicialED><%= oPena %></penaCnhJudicialED><penaCnhResultante><%= oPena %></penaCnhResultante>
                <processoPenalidadeED><codIndivKgid251>5001</codIndivKgid251><codProcessoPenalidade>1010</codProcessoPenalidade><codTpProcPenl>25</codTpProcPenl>
                    <tipoProcessoPenalidadeED><codTpProcPenl>25</codTpProcPenl><descricao>ACIDENTE GRAVE</descricao><indAtivo>S</indAtivo><tpInstauracao>2</tpInstauracao></tipoProcessoPenalidadeED></processoPenalidadeED>
                <tpSituacao>1</tpSituacao></processoPenalidadeManualED>)
        ' A fixed file name in the temporary folder, overwritten on each run; Carrega reads
        ' records from a path, as it does with Dados.Arquivo().
        Dim sArquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "PRILAREN.Tests.Editar.xml")
        oSemente.Save(sArquivo)
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(sArquivo)
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            ' Each tuple holds the case code, its type, the panel control to edit, and the
            ' field=value text the change event must log.
            For Each oCaso In {Tuple.Create(1003, 13, "txtObs", "observacao=EXAMES REVISTOS PELA JUNTA"), Tuple.Create(1010, 25, "prTxtDescricao", "descricaoFato=COLISAO COM VITIMA")}
                ' The text typed is the part after the equals sign, for example "observacao=EXAMES
                ' REVISTOS PELA JUNTA" gives "EXAMES REVISTOS PELA JUNTA"; neither value contains
                ' a second equals sign.
                Dim sTexto As String = oCaso.Item4.Split("="c)(1)
                ' The list is cleared, so row 0 is always this round's case; the row carries the
                ' case type, so Editar opens the panel of that type.
                oLista.LimpaLista()
                oLista.AddElemento(New pesquisaProcessoED With {.codProcessoPenalidade = oCaso.Item1, .codProcessoPenalidadeSpecified = True, .codigoProcessoFormatado = oCaso.Item1 & "/2026",
                                                                .codIndiv = 5001, .codIndivSpecified = True, .codTipoProcessoPenalidade = oCaso.Item2, .codTipoProcessoPenalidadeSpecified = True}, True)
                oLista.SelecionarLinha(0)
                Application.DoEvents()
                ' Taken in each round, so the second round cannot pass on the event logged by the
                ' first.
                Dim iLog As Integer = Programa.Chamadas().Length
                Dim sEditar As String = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditar"),
                    Function(j)
                        If j.GetType.Name <> "frmPainelProcesso" Then Return False
                        ' Set through Control.Text, so one line serves both the observation box
                        ' and the description box.
                        Programa.Controle(Of Control)(j, oCaso.Item3).Text = sTexto
                        Programa.ClicaDepois(j, "btnOK")
                        Return True
                    End Function)
                Assert.True(sEditar.Contains("Processo Penalidade alterado com sucesso."), sEditar)
                ' The change event must carry exactly the one field altered, with its new value.
                Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("codigoEventoEnum=ALTERACAO_PROCESSO_MANUAL") AndAlso l.Contains(oCaso.Item4))
            Next
        Finally
            oMDI.Dispose()
            ' The default records are restored even if a round above failed.
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
