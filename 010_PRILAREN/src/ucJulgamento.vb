Public Class ucJulgamento
    Public Sub New(ByVal julgamentoED As ZALVORO.GpnDetalhesProcessoPenalidadeWS.julgamentoED, ByVal procPenED As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED)
        MyBase.New()
        Me.InitializeComponent()
        Try
            ' Values come from the GPD record only when it has a protocol number and a result id
            ' above zero. Otherwise a fixed two-item list is used.
            If Not julgamentoED.defesaRecursoED Is Nothing AndAlso _
                julgamentoED.defesaRecursoED.nroProtocoloGpd > 0 And _
                julgamentoED.nroIntResultServGpd > 0 Then

                'INC000002163374 - Aviso de Recebimento - Julgamento - em função da criação do módulo genérico(tabela DIGO) 
                'será trato que caso o resultado do da defesa/recurso do GPD SOE seja análogo a uma das duas opções do GPN(DEFERIDO ou NÃO DEFERIDO), o combo será preenchido com
                '“DEFERIDO” / “INDEFERIDO” e tratado como convencional, onde será permitido ao usuário(análise do registro) a realização do cadastro do julgamento(com o documento do SOE anexo) e outro documento, 
                'já que na base do GPN fica armazenado somente o id; já que para o GPN, a decisão prevalece pela autoridade julgadora instaurada para julgar;
                'Verificando se tem tabela DIGO trabalhando se não exibirá vazio.

                Dim numServDecidirGpd As Object = goGpdReq.consultaSimples(julgamentoED.defesaRecursoED.nroProtocoloGpd)

                ' If the lookup finds nothing, the combo keeps no items and the value set below
                ' selects nothing.
                If Not numServDecidirGpd Is Nothing Then
                    goTrataBD.CreateCGpdGen.MontaComboResultServ(prResultado, numServDecidirGpd.CodServ, True)
                End If

                prResultado.Value = julgamentoED.nroIntResultServGpd

                If julgamentoED.codTextoExecGpd > 0 Then

                    Dim textoPadrao As Object = goGeral.ObjInterface.BuscaTextosPadrao(julgamentoED.codTextoExecGpd)
                    ' The fetched text is the only item, so index 0 selects it.
                    prTituloParecer.AddItem(textoPadrao, -1)
                    prTituloParecer.SelectedIndex = 0
                    prTituloParecer.DisplayMember = "titulo"

                End If
                prTituloParecer.ReadOnly = True
            Else
                ' Each item is "text|value", split on ColDelim "|" with ValueCol 1. For example,
                ' codigoResultado 2 selects "DEFERIDO"; a judgment with no result (a Revelia)
                ' selects none.
                prResultado.AddItem("INDEFERIDO|1", -1)
                prResultado.AddItem("DEFERIDO|2", -1)
                If julgamentoED.codigoResultado > 0 Then prResultado.Value = julgamentoED.codigoResultado
                prTituloParecer.Visible = False
            End If
            ' Without procPenED, the case, name and licence fields stay empty.
            If Not procPenED Is Nothing Then
                prProcPenalidade.Text = procPenED.codigoProcessoFormatado
                prNomeCondutor.Text = procPenED.individuoKgid251ED.k251Nome
                prCNH.Text = procPenED.cnhRegistroKgid251
            End If

            txtAlegacao.Text = julgamentoED.alegacao
            txtParecer.Text = julgamentoED.parecer
            txtObs.Text = julgamentoED.observacao

            If Not julgamentoED.penaCnhED Is Nothing Then
                Me.ucPenaCNH.Refresh(julgamentoED.penaCnhED, "")
            End If

            prResultado.ReadOnly = True
            txtAlegacao.ReadOnly = True
            txtParecer.ReadOnly = True
            btnPesqAlegacao.Enabled = False
            txtObs.ReadOnly = True
            btnPena.Enabled = False

        Catch ex As Exception
            ' The error is reported here and the control is still built, so it may be only partly
            ' filled.
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub RemoverAbaPena()
        Try
            ' The key is the page's Name from the designer, so renaming tbpPena stops this
            ' removal.
            TabControl1.TabPages.RemoveByKey("tbpPena")
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
