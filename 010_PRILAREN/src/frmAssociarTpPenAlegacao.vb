' Lets the user pick which active allegations belong to one process-penalty type and set a
' default-judgment flag (S/N) for each associated allegation. CarregaForm fills the association
' control: on the left, every active allegation; on the right, the ones already linked, with their
' flag. The add, remove and option-button handlers keep three counters and the right rows' flags
' in step. On OK, when any counter is above zero, both lists are sent to the allegation service in
' one call.
Imports System.Windows.Forms
Imports JalsaRia.CFunGen

Public Class frmAssociarTpPenAlegacao

#Region "Variáveis Privadas"

    ''' <summary>
    ''' Set by an add click so that the next AtualizaLinha with a selected right row skips reloading
    ''' the option buttons, and is then cleared.
    ''' </summary>
    Private mbExecutandoEvento As Boolean = False
    Private msFuncao As String = ""
    Private moTipoProcPenED As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
    ''' <summary>
    ''' These count events, not net changes: adding and then removing the same item leaves 1 and 1,
    ''' so OK still calls the service.
    ''' </summary>
    Private miAdicionados As Integer = 0
    Private miRemovidos As Integer = 0
    Private miModificados As Integer = 0

#End Region

#Region "Interface Publica"

    ''' <summary>
    ''' Must run before the form is used, because it stores the type that the OK handler later
    ''' reads; errors are wrapped and passed to the caller, and the client is closed in Finally.
    ''' </summary>
    Public Sub CarregaForm(ByVal oTipoProcPenED As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)

        Dim oListaEsqED As ZALVORO.GpnAlegacaoWS.alegacaoED()
        Dim oAlegacao As ZALVORO.GpnAlegacaoWS.alegacaoED
        Dim oFiltroListaED As ZALVORO.GpnAlegacaoWS.propriedadesLista
        Dim oAlegTipProcPenalidadeED As ZALVORO.GpnAlegacaoWS.alegacaoED()
        Dim oListaDirED() As ZALVORO.GpnAlegacaoWS.alegacaoTipoPenalidadeED
        Dim oAlegacaoTipoPenalidadeED As ZALVORO.GpnAlegacaoWS.alegacaoTipoPenalidadeED
        Dim oGPNAlegacao As ZALVORO.GpnAlegacaoWS.GpnAlegacaoRNImplClient = Nothing

        Try

            moTipoProcPenED = oTipoProcPenED

            ' The caption joins code and description, e.g. code 12 and "Multa" give "12 - Multa".
            prTipoProcPenalidade.Text = CStr(moTipoProcPenED.codTpProcPenl) & " - " & moTipoProcPenED.descricao

            oGPNAlegacao = New ZALVORO.GpnAlegacaoWS.GpnAlegacaoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnAlegacao"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oGPNAlegacao)

            ' Only indAtivo is set, so the filter asks for active allegations only.
            oAlegacao = New ZALVORO.GpnAlegacaoWS.alegacaoED
            'Ativo
            oAlegacao.indAtivo = "S"

            '>Carregar Ordenação
            oFiltroListaED = New ZALVORO.GpnAlegacaoWS.propriedadesLista
            ' A single ordering rule sorts the left list ascending by the "alegacao" property.
            ReDim oFiltroListaED.ordenacao(0)
            oFiltroListaED.ordenacao(0) = New ZALVORO.GpnAlegacaoWS.ordem
            oFiltroListaED.ordenacao(0).propriedade = "alegacao"
            oFiltroListaED.ordenacao(0).crescente = True

            '>Carregar Lista da Esquerda
            oListaEsqED = oGPNAlegacao.lista(oAlegacao, oFiltroListaED)

            '>Carregar lista da direita
            oAlegacaoTipoPenalidadeED = New ZALVORO.GpnAlegacaoWS.alegacaoTipoPenalidadeED
            With oAlegacaoTipoPenalidadeED
                ' The Specified flag must be True along with the code, or the value is not marked
                ' as set in the request.
                .codTpProcPenl = moTipoProcPenED.codTpProcPenl : .codTpProcPenlSpecified = True
            End With

            '>Recuperar lista de Alegações
            oListaDirED = oGPNAlegacao.listaAlegacoesDoTipoProcessoPenalidade(oAlegacaoTipoPenalidadeED)

            '>Carregar lista da direita, com recuperação de lista de proc penalidade
            If Not oListaDirED Is Nothing Then
                ' Each association record is turned into its own alegacaoED, with the
                ' association's flag copied onto it so the right list can show and edit it per
                ' row.
                Dim Contador As Integer = 0
                ReDim oAlegTipProcPenalidadeED(oListaDirED.Length - 1)
                For Each oAlegacaoTipoPenalidadeED In oListaDirED
                    oAlegacao = New ZALVORO.GpnAlegacaoWS.alegacaoED
                    oAlegacao = oAlegacaoTipoPenalidadeED.alegacaoED
                    oAlegacao.indJulgamentoRevelia = oAlegacaoTipoPenalidadeED.indJulgamentoRevelia
                    oAlegTipProcPenalidadeED(Contador) = oAlegacao
                    Contador += 1
                Next
            End If

            '>Inserir Elementos na Associação
            Me.prAssoc.AddElementos(oListaEsqED, oAlegTipProcPenalidadeED, True, False)

            '>Apresentar a tela
            goGeral.ShowForm(Me, True)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oGPNAlegacao)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the right list (id plus flag) as the associated set and the left list (id only) as the
    ''' rest. The form closes after a save or when nothing changed; on error TrataErro runs and the
    ''' form stays open.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Dim oGPNAlegTipProcPenal As ZALVORO.GpnAlegacaoWS.GpnAlegacaoRNImplClient = Nothing
        Dim oTipoProcPenED As ZALVORO.GpnAlegacaoWS.tipoProcessoPenalidadeED
        Dim oAlegacaoED() As ZALVORO.GpnAlegacaoWS.alegacaoED
        Dim oListaDirED() As ZALVORO.GpnAlegacaoWS.alegacaoED

        Try
            If ((miAdicionados > 0) Or (miRemovidos > 0) Or (miModificados > 0)) Then

                oGPNAlegTipProcPenal = New ZALVORO.GpnAlegacaoWS.GpnAlegacaoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnAlegacao"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oGPNAlegTipProcPenal)

                oTipoProcPenED = New ZALVORO.GpnAlegacaoWS.tipoProcessoPenalidadeED
                oTipoProcPenED.codTpProcPenl = moTipoProcPenED.codTpProcPenl : oTipoProcPenED.codTpProcPenlSpecified = True

                '>Carregar ListaD com Alegações
                ReDim oListaDirED(prAssoc.ListaDireita.DgvListaNroRegistros - 1)
                ' A list with 0 rows gives ReDim (-1), an empty array, so the service receives
                ' empty lists, not Nothing.
                ReDim oAlegacaoED(prAssoc.ListaEsquerda.DgvListaNroRegistros - 1)

                Dim iCont As Integer = 0

                '###Carregar a Direita
                For iCont = 0 To prAssoc.ListaDireita.DgvListaNroRegistros - 1

                    ReDim Preserve oListaDirED(iCont)

                    oListaDirED(iCont) = New ZALVORO.GpnAlegacaoWS.alegacaoED
                    ' Only the id and the flag are read from each row's object; the Specified flag
                    ' marks the id as set.
                    oListaDirED(iCont).nroIntAlegacao = CType(prAssoc.ListaDireita.ItemEDIndice(New String() {"Alegacao", "Resumo"}, iCont), ZALVORO.GpnAlegacaoWS.alegacaoED).nroIntAlegacao : oListaDirED(iCont).nroIntAlegacaoSpecified = True
                    oListaDirED(iCont).indJulgamentoRevelia = CType(prAssoc.ListaDireita.ItemEDIndice(New String() {"Alegacao", "Resumo"}, iCont), ZALVORO.GpnAlegacaoWS.alegacaoED).indJulgamentoRevelia

                Next

                '###Carregar a Esquerda
                For iCont = 0 To prAssoc.ListaEsquerda.DgvListaNroRegistros - 1

                    ReDim Preserve oAlegacaoED(iCont)

                    oAlegacaoED(iCont) = New ZALVORO.GpnAlegacaoWS.alegacaoED
                    oAlegacaoED(iCont).nroIntAlegacao = CType(prAssoc.ListaEsquerda.ItemEDIndice(New String() {"Alegacao", "Resumo"}, iCont), ZALVORO.GpnAlegacaoWS.alegacaoED).nroIntAlegacao : oAlegacaoED(iCont).nroIntAlegacaoSpecified = True

                Next

                '###Chamar associacao com TpProcPenalidade
                oGPNAlegTipProcPenal.associaAlegacaoTipoPenalidade(oTipoProcPenED, oListaDirED, oAlegacaoED)

                goGeral.FunGen.Aviso("Associação realizada com sucesso.", Nothing)

            End If

            Me.Close()

        Catch ex As Exception
            TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oGPNAlegTipProcPenal)
        End Try


    End Sub

    ''' <summary>
    ''' Never sets bCancelarEvento. Setting the options to Não fires their CheckedChanged handlers,
    ''' which write "N" into the selected right row and raise miModificados.
    ''' </summary>
    Private Sub prAssoc_AdicionarClick(ByRef bCancelarEvento As Boolean) Handles prAssoc.AdicionarClick
        Try
            mbExecutandoEvento = True

            optSim.Checked = False
            optNao.Checked = True

            miAdicionados += 1

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only counts the removal; the row's flag stays on its object.
    ''' </summary>
    Private Sub prAssoc_RemoverClick(ByRef bCancelarEvento As Boolean) Handles prAssoc.RemoverClick
        Try
            miRemovidos += 1
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

    Private Sub prAssoc_SelectionChangedDireita(ByVal sender As Object, ByVal e As System.EventArgs) Handles prAssoc.SelectionChangedDireita

        Try
            AtualizaLinha()
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the option buttons from the selected right row. A flag that is neither "S" nor "N" is
    ''' shown as Não and written back as "N". Selecting a row whose flag differs from the current
    ''' option fires CheckedChanged, which raises miModificados, so just browsing rows can cause OK
    ''' to save.
    ''' </summary>
    Private Sub AtualizaLinha()
        Try
            Dim stEDAlegacao As ZALVORO.GpnAlegacaoWS.alegacaoED

            If prAssoc.ListaDireita.LinhaSelecionada > -1 Then
                ' Consumes the flag set by an add click, so the options just reset to Não are not
                ' overwritten.
                If mbExecutandoEvento Then
                    mbExecutandoEvento = False
                Else

                    If Not prAssoc.ListaDireita.ItemEDSelecionado Is Nothing Then

                        stEDAlegacao = CType(prAssoc.ListaDireita.ItemEDSelecionado, ZALVORO.GpnAlegacaoWS.alegacaoED)

                        If (stEDAlegacao.indJulgamentoRevelia = "S") Then
                            optSim.Checked = True
                        ElseIf (stEDAlegacao.indJulgamentoRevelia = "N") Then
                            optNao.Checked = True
                        Else
                            optNao.Checked = True
                            AtualizaED()
                        End If

                        stEDAlegacao = Nothing
                    End If
                End If
            End If
        Catch ex As Exception
            ' Wraps the error and passes it on, keeping the same message, so the calling event
            ' handler reports it through TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the checked option into the object returned by ItemEDSelecionado; if neither option
    ''' is checked, the flag is left unchanged.
    ''' </summary>
    Private Sub AtualizaED()
        Try
            If Me.prAssoc.ListaDireita.LinhaSelecionada > -1 Then
                Dim oAlegacaoED As ZALVORO.GpnAlegacaoWS.alegacaoED = CType(prAssoc.ListaDireita.ItemEDSelecionado, ZALVORO.GpnAlegacaoWS.alegacaoED)
                If Me.optSim.Checked Then
                    oAlegacaoED.indJulgamentoRevelia = "S"
                ElseIf Me.optNao.Checked Then
                    oAlegacaoED.indJulgamentoRevelia = "N"
                End If
                oAlegacaoED = Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Runs for both checking and unchecking, so one switch between the options can raise
    ''' miModificados twice.
    ''' </summary>
    Private Sub optNao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNao.CheckedChanged
        Try
            AtualizaED()
            miModificados += 1
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub optSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSim.CheckedChanged
        Try
            AtualizaED()
            miModificados += 1
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
