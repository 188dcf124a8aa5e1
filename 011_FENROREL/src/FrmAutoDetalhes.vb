' Shows the details of one traffic infraction record, fetched from the SitTalonarioWS service
' either by agency code plus NSU or by internal number. Each constructor builds the lookup
' request, creates both web-service clients, stores the result in mAutoED and calls MontaTela.
' MontaTela fills the fields and removes the tabs that have no data. The photo and history tabs
' are filled the first time they are entered, each guarded by its own one-shot flag, and both read
' mAutoED, so the record must be loaded before either tab can work.
Imports PRInfraStr

Public Class FrmAutoDetalhes
    ''' <summary>
    ''' The loaded infraction record. It is assigned only when the lookup returns something, and it
    ''' is then read by MontaTela, MontaHistorico and the photo tab.
    ''' </summary>
    Dim mAutoED As SitTalonarioWS.autoED
    Private mTalonarioRN As SitTalonarioWS.TalonarioSoapClient
    Private mHistoricoRN As SitTemHistoricoAutoWS.TemHistoricoAutoSoapClient
    ''' <summary>
    ''' One-shot flags for the photo and history tabs. They start True and are cleared on the first
    ''' entry to each tab, so each tab is loaded at most once per form.
    ''' </summary>
    Private bCarregarFotos As Boolean = True
    Private bCarregarHistorico As Boolean = True

    ''' <summary>
    ''' Looks up the record by agency code and NSU through consultaSimplesAutoPorAit, then builds
    ''' the screen.
    ''' </summary>
    Public Sub New(ByVal codOat As Integer, ByVal nsuAinfr As String)
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        Try
            Dim RequestED As New SitTalonarioWS.autoED
            RequestED.codOat = codOat
            ' The service proxy sends the value-type codOat only when its Specified flag is set;
            ' nsuAinfr is a string and needs no flag.
            RequestED.codOatSpecified = True
            RequestED.nsuAinfr = nsuAinfr

            mTalonarioRN = Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient))
            ' The history client is created now but used only later, when the history tab is first
            ' entered.
            mHistoricoRN = Modulo.gFunCreateObjWebService(GetType(SitTemHistoricoAutoWS.TemHistoricoAutoSoapClient))

            Dim ED As SitTalonarioWS.autoED

            ED = mTalonarioRN.consultaSimplesAutoPorAit(RequestED)

            ' A Nothing result means no record was found. The form is then never filled, and the
            ' caller receives an exception wrapping this message.
            If ED Is Nothing Then
                Throw New Exception("Auto de infração de Trânsito não encontrado")
            Else
                mAutoED = ED
                MontaTela()
            End If
        Catch err As Exception
            ' Rethrows with the same message, keeping the original error as the inner exception.
            Throw New Exception(err.Message, err)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the record by internal number through consultaSimplesAuto; otherwise it follows the
    ''' same path as the other constructor.
    ''' </summary>
    Public Sub New(ByVal nroIntAuto As Integer)
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        Try
            Dim RequestED As New SitTalonarioWS.autoED
            RequestED.nroIntAuto = nroIntAuto
            RequestED.nroIntAutoSpecified = True

            mTalonarioRN = Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient))
            mHistoricoRN = Modulo.gFunCreateObjWebService(GetType(SitTemHistoricoAutoWS.TemHistoricoAutoSoapClient))

            Dim ED As SitTalonarioWS.autoED

            ED = mTalonarioRN.consultaSimplesAuto(RequestED)

            If ED Is Nothing Then
                Throw New Exception("Auto de infração de Trânsito não encontrado")
            Else
                mAutoED = ED
                MontaTela()
            End If
        Catch err As Exception
            Throw New Exception(err.Message, err)
        End Try
    End Sub

    ''' <summary>
    ''' Copies mAutoED into the controls section by section. Vehicle, conductor, administrative
    ''' measures and image tabs are removed from tbcAuto when their data is absent. Measurement
    ''' labels and positions are adjusted according to which values were sent.
    ''' </summary>
    Private Sub MontaTela()
        Try
            Dim ED As Util.Infracoes.ED.InfracaoED
            Dim unidadeED As Util.Infracoes.ED.UnidadeED
            Dim Municipio As Util.Enderecos.ED.MunicipioED
            Dim Pais As Util.Enderecos.ED.PaisED
            Dim limit As String
            Dim med As String
            Dim med_cons As String
            Dim txt As String
            Dim TipoD As Modulo.TipoMedicao
            Dim doc As Modulo.CpfCnpj
            Dim doc1 As Modulo.CpfCnpj

            With mAutoED
                prOAT.CodOrgao = .codOat
                txtNsuAinfr.Text = .nsuAinfr
                prOTR.CodOrgao = .codOtrHom
                txtAgente.Text = .idAgente
                txtObs.Text = .txtObs
                txtCompl.Text = .txtCompl

                prOk.ReadOnly = True

                'Veículo:
                If .indVeic <> 4 Then
                    ' Reached only when indVeic is not 4, since 4 removes the vehicle tab. A value
                    ' outside 1 to 3 leaves the origin text empty.
                    If mAutoED.indVeic = 1 Then
                        txtOrigemVeic.Text = "Localizado"
                    ElseIf mAutoED.indVeic = 2 Then
                        txtOrigemVeic.Text = "Informado"
                    ElseIf mAutoED.indVeic = 3 Then
                        txtOrigemVeic.Text = "Sem Placa"
                    End If

                    ' If the country lookup returns Nothing, the country field is left blank; the
                    ' same applies to the municipality and infraction lookups below.
                    Pais = Util.Enderecos.FunEnd.ConsultaPais(.codPaisVeic)
                    If Pais IsNot Nothing Then
                        txtPaisVeic.Text = Pais.NomePais
                    End If

                    txtPlaca.Text = .placaVeic
                    txtMarca.Text = .descrMarcaVeic

                    If .codEspecieVeicSpecified Then
                        ' The species code is described through the VEIESPECIES domain, and only
                        ' when the service actually sent it.
                        txtEspecie.Text = Modulo.goTrataBD.DescrDominio("VEIESPECIES", .codEspecieVeic)
                    End If
                Else
                    tbcAuto.TabPages.RemoveByKey("tabVeiculo")
                End If

                '-----------Infração----------------
                ED = Util.Infracoes.FunSit.BuscarInfracao(.codInfr)
                If ED IsNot Nothing Then
                    txtInfracao.Text = String.Format("{0} - {1}", ED.Codigo, ED.Abreviatura)
                End If

                If .dthInfracaoSpecified Then
                    prData.Text = .dthInfracao.ToString("dd/MM/yyyy HH:mm")
                End If

                prLocal.Text = Modulo.gFunMontaEndereco(mAutoED)

                Municipio = Util.Enderecos.FunEnd.ConsultaMunicipioCEP(.codMunicEnd)
                If Municipio IsNot Nothing Then
                    txtMunicipio.Text = Municipio.NomeMunicipio
                End If
                ' The measurement block is entered when a unit code or equipment is present. The
                ' transporter and shipper panels are made visible only inside this block.
                If .codUnidadeSpecified Or Not String.IsNullOrEmpty(.equipMed) Then
                    pnlMedicao.Visible = (.medicaoSpecified Or .limiteSpecified Or Not String.IsNullOrEmpty(.equipMed))

                    ' Starts from an empty UnidadeED so that unidadeED.Unidade can still be
                    ' appended to values when no unit code was sent.
                    unidadeED = New Util.Infracoes.ED.UnidadeED

                    If .codUnidadeSpecified Then
                        unidadeED = Util.Infracoes.FunSit.BuscarUnidade(.codUnidade)
                    End If

                    med = ""
                    limit = ""
                    med_cons = ""
                    txt = ""

                    ' Unit code 2 relabels the three boxes. For example, medicao 15 with limite 80
                    ' shows "Excesso" for medicao, "Medição" for limite and "Limite" for
                    ' medConsid. Any other unit uses Medição, Limite and Med.Considerada.
                    If .codUnidadeSpecified AndAlso .codUnidade = 2 Then
                        txt = "Excesso"
                        limit = "Medição"
                        med_cons = "Limite"
                    Else
                        txt = "Medição"
                        limit = "Limite"
                        med_cons = "Med.Considerada"
                    End If

                    If Not String.IsNullOrEmpty(.equipMed) Then
                        txtEquipto.Text = .equipMed
                        txtEquipto.Visible = True
                    End If
                    If .medicaoSpecified Then
                        If String.IsNullOrEmpty(.equipMed) Then
                            ' With no equipment line, the measurement box moves up into the
                            ' equipment box's row.
                            txtMedicao.Top = txtEquipto.Top
                        End If
                        txtMedicao.LabelText = txt
                        txtMedicao.Text = String.Format("{0} {1}", .medicao.ToString, unidadeED.Unidade)
                        txtMedicao.Visible = True
                    End If
                    If .limiteSpecified Then
                        If Not .medicaoSpecified Then
                            ' With no measurement, the limit box also takes the measurement box's
                            ' left position, so it does not leave a gap.
                            txtLimite.Left = txtMedicao.Left
                        End If
                        ' The limit always shares the measurement box's row, whether or not that
                        ' row was moved up above.
                        txtLimite.Top = txtMedicao.Top
                        txtLimite.LabelText = limit
                        txtLimite.Text = String.Format("{0} {1}", .limite.ToString, unidadeED.Unidade)
                        txtLimite.Visible = True
                    End If
                    If .medConsidSpecified Then
                        If Not .medicaoSpecified And Not .limiteSpecified Then
                            ' The considered measurement takes the measurement row only when
                            ' neither measurement nor limit is shown. Otherwise it keeps its
                            ' designed position.
                            txtMedConsiderada.Top = txtMedicao.Top
                        End If
                        txtMedConsiderada.LabelText = med_cons
                        txtMedConsiderada.Text = String.Format("{0} {1}", .medConsid.ToString, unidadeED.Unidade)
                        txtMedConsiderada.Visible = True
                    End If
                    If .tipoMedicaoSpecified Then
                        ' Converts the service value into Modulo.TipoMedicao so
                        ' DescricaoTipoMedicao can give its text.
                        TipoD = .tipoMedicao
                        txtTipoMedicao.Text = Modulo.DescricaoTipoMedicao(TipoD)
                        txtTipoMedicao.Visible = True
                    End If
                    pnlTransportador.Visible = True
                    ' The transporter fields are filled only when the document type was sent, but
                    ' the panel is shown even if they stay empty. The shipper panel below follows
                    ' the same rule.
                    If .tipoDocTranspSpecified Then
                        doc = .tipoDocTransp
                        txtNomeTransp.Text = .nomeTransp
                        txtTipoDocTransp.Text = Modulo.DescricaoCpfCnpj(doc)
                        txtNroDocTransp.Text = .nroDocTransp.ToString
                    End If

                    pnlEmbarcador.Visible = True
                    If .tipoDocEmbarcSpecified Then
                        doc1 = .tipoDocEmbarc
                        txtNomeEmbarc.Text = .nomeEmbarc
                        txtTipoDocEmbarc.Text = Modulo.DescricaoCpfCnpj(doc1)
                        txtNroDocEmbarc.Text = .nroDocEmbarc.ToString
                    End If

                    ' The Inmetro panel is visible only when there is both a number and a
                    ' verification date, although the fields beneath are filled regardless.
                    pnlInmetro.Visible = (Not String.IsNullOrEmpty(.nroInmetro) And .dtVerifInmetroSpecified)
                    txtInmetroNumero.Text = .nroInmetro
                    ' A non-empty marcaInmetro takes precedence over the numeric certifInmetro.
                    If Not String.IsNullOrEmpty(.marcaInmetro) Then
                        txtInmetroCertificado.Text = .marcaInmetro
                    ElseIf .certifInmetroSpecified Then
                        txtInmetroCertificado.Text = .certifInmetro.ToString
                    End If
                    If .dtVerifInmetroSpecified Then
                        txtInmetroDataVerif.Text = .dtVerifInmetro.ToShortDateString
                    End If
                End If

                '---------End Infração------------
                'Condutor:
                If .indCond = 1 Or .indCond = 2 Then
                    ' The conductor tab is kept only for indCond 1 or 2; any other value removes
                    ' it.
                    If .indCond = 1 Then
                        txtOrigemCond.Text = "Localizado"
                    ElseIf .indCond = 2 Then
                        txtOrigemCond.Text = "Informado"
                    End If
                    Pais = Util.Enderecos.FunEnd.ConsultaPais(.codPaisCond)
                    If Pais IsNot Nothing Then
                        txtPaisCond.Text = Pais.NomePais
                    End If
                    txtNome.Text = .nomeCond

                    Dim tipodoc As Modulo.TipoDoctoCondutor
                    ' Converts the service value into Modulo.TipoDoctoCondutor so
                    ' DescricaoTipoDoctoCondutor can describe it.
                    tipodoc = .tipoDocCond

                    txtTipoDoc.Text = Modulo.DescricaoTipoDoctoCondutor(tipodoc)

                    txtNumeroDoc.Text = .nroDocCond
                    txtUF.Text = .ufDocCond
                    ' Only indAssinatAit = 1 shows "Sim"; every other value, including an unsent
                    ' one, shows "Não".
                    txtAssinouAit.Text = IIf(.indAssinatAit = 1, "Sim", "Não")
                Else
                    tbcAuto.TabPages.RemoveByKey("tabCondutor")
                End If

                'Medidas Administrativas:
                If .txtMedidaAdm IsNot Nothing Then
                    ' The tab is kept whenever txtMedidaAdm is not Nothing, even when it is an
                    ' empty string.
                    lstMedidas.ForeColor = PRInfraStr.Controls.FunCtrl.DefaultForeColorReadOnly
                    ' Codes are separated by semicolons. For example, "1;3" adds two lines:
                    ' vehicle retention and CNH/Permission recollection.
                    Dim medidas() As String = .txtMedidaAdm.Split(";"c)
                    If medidas.Length > 0 Then
                        Dim sb As New Text.StringBuilder
                        For i As Integer = 0 To medidas.Length - 1
                            Dim strMedidaAdm As String = ""

                            Select Case medidas(i)
                                Case "1"
                                    strMedidaAdm = "Retenção do veículo"
                                Case "2"
                                    strMedidaAdm = "Remoção do veículo"
                                Case "3"
                                    strMedidaAdm = "Recolhimento da CNH/Permissão"
                                Case "4"
                                    strMedidaAdm = "Recolhimento do Certificado de Registro (CRV)"
                                Case "5"
                                    strMedidaAdm = "Recolhimento do CRLV"
                                Case "6"
                                    strMedidaAdm = "Transbordo do excesso de carga"
                                Case "7"
                                    strMedidaAdm = "Realização de teste de dosagem de alcoolemia ou perícia (Teste de Alcoolemia)"
                                Case "8"
                                    strMedidaAdm = "Recolhimento de animais"
                                Case "9"
                                    strMedidaAdm = "Realização de exames"
                            End Select
                            ' An unrecognised code, including the empty piece from a blank string
                            ' or a trailing semicolon, adds an empty line to the list.
                            lstMedidas.Items.Add(strMedidaAdm)
                        Next
                    End If
                    txtObsMedAdm.Text = .txtObsMedidaAdm
                Else
                    tbcAuto.TabPages.RemoveByKey("tabMedidasAdm")
                End If

                ' The image tab survives only when indImagem was sent and is not 1.
                If .indImagemSpecified Then
                    If .indImagem = 1 Then
                        tbcAuto.TabPages.RemoveByKey("tabImagem")
                    End If
                Else
                    tbcAuto.TabPages.RemoveByKey("tabImagem")
                End If

            End With
        Catch err As Exception
            Throw New Exception(err.Message, err)
        End Try
    End Sub

    ''' <summary>
    ''' Requests the history entries for mAutoED's internal number and appends one grid row per
    ''' entry to prHistorico. Nothing is added when the response or its list is Nothing.
    ''' </summary>
    Private Sub MontaHistorico()

        Dim RequestED As New SitTemHistoricoAutoWS.sitTemHistoricoAutoPesqED

        RequestED.nroIntAuto = mAutoED.nroIntAuto
        RequestED.nroIntAutoSpecified = True

        Dim ED As SitTemHistoricoAutoWS.sitTemHistoricoAutoPesqED = mHistoricoRN.listaHistoricoAuto(RequestED)

        If ED IsNot Nothing AndAlso ED.lista IsNot Nothing Then
            ' Rows are appended after any rows the grid already has, so index starts at the
            ' current row count.
            Dim index As Integer = prHistorico.ContaItens

            ' Selection is switched off while the rows are filled, even though each new row is
            ' selected, and switched back on afterwards.
            prHistorico.SelecaoDesabilitada = True
            For i As Integer = 0 To ED.lista.Length - 1

                prHistorico.Item("dthHistorico", index) = ED.lista(i).controlePropriedades.ctrDthInc
                prHistorico.Item("descricao", index) = ED.lista(i).descricao
                prHistorico.Item("obs", index) = ED.lista(i).txtHist
                prHistorico.Item("seqHist", index) = CStr(ED.lista(i).seqHist)
                ' The operator column combines the inserting agency and user as "agency/user".
                prHistorico.Item("operador", index) = ED.lista(i).controlePropriedades.ctrOrgInc & "/" & ED.lista(i).controlePropriedades.ctrUsuInc
                ' Keeps the whole history entry attached to its row next to the displayed columns.
                prHistorico.ItemED(index) = ED.lista(i)

                prHistorico.SelecionarLinha(index)
                index += 1
            Next
            prHistorico.SelecaoDesabilitada = False

            prHistorico.AjustaColunas()
            ' The criteria bar shows the record as "codOat / nsuAinfr".
            prHistorico.BarraCriteriosInfoMsg = mAutoED.codOat & " / " & mAutoED.nsuAinfr
        End If
    End Sub

    Private Sub tabImagem_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabImagem.Enter
        Try
            If bCarregarFotos Then
                ' The flag is cleared before loading, so a failed load is reported once and is not
                ' retried on later tab entries.
                bCarregarFotos = False
                prFotoAuto.Carrega(mAutoED)
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub tabHistorico_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabHistorico.Enter
        Try
            If bCarregarHistorico Then
                ' The wait cursor covers the service call. It is reset on success and also in the
                ' Catch block, so an error does not leave it set. As with photos, a failure is not
                ' retried.
                Me.Cursor = Cursors.WaitCursor
                bCarregarHistorico = False
                MontaHistorico()
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
