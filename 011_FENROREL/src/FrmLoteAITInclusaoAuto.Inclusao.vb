' Loads one infraction record (autoED) from the talonário web service, displays it and lets the
' operator include it as consistent or as annulled. A caller must use CarregaForm, which fetches
' the record into mAutoED, runs MontaTela to fill the controls and remove tabs that do not apply,
' then shows the form and returns mResult. The consistent path goes through
' IncluirAutoConsistente, which calls incluiAuto and may ask about a server warning. The annulled
' path opens a separate dialog through IncluirAutoAnulado. Both paths set mResult and indSituacao
' on the shared mAutoED before closing. The locate buttons compare the record's vehicle or driver
' with a lookup and paint mismatching boxes red.
Imports FENROREL.SitTalonarioWS
Imports PRInfraStr.Controls
Imports PRInfraStr.Util
Imports PRInfraStr.Util.Enderecos
Imports PRInfraStr.Util.Enderecos.ED
Imports PRInfraStr.Util.Habilitacao
Imports PRInfraStr.Util.Habilitacao.ED
Imports PRInfraStr.Util.Infracoes
Imports PRInfraStr.Util.Infracoes.ED
Imports PRInfraStr.Util.Veiculos

Partial Public Class FrmLoteAITInclusaoAuto
    Inherits System.Windows.Forms.Form

#Region "[ENUMERADORES]"

    ''' <summary>
    ''' Outcome returned by CarregaForm; Incluir starts at 1, so Anular is 2 and Cancelar is 3.
    ''' </summary>
    Enum Result
        Incluir = 1
        Anular
        Cancelar
    End Enum

#End Region

#Region "[PROPRIEDADES]"

    ''' <summary>
    ''' Makes tabImagem_Enter load the photos only on the first visit to the image tab.
    ''' </summary>
    Private bCarregarFotos As Boolean = True
    ''' <summary>
    ''' Gives the caller the record after the form closes, including the indSituacao written by the
    ''' include methods; it is Nothing until CarregaForm has run.
    ''' </summary>
    Public ReadOnly Property AutoED() As autoED
        Get
            Return Me.mAutoED
        End Get
    End Property

#End Region

#Region "[CONSTRUTOR DE INSTANCIA]"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            ' Default outcome, kept when the form is closed by btnFechar or the window's close box
            ' without any inclusion.
            Me.mResult = Result.Cancelar
            ' One client serves both consultaSimplesAuto in CarregaForm and every incluiAuto call.
            Me.mTalonarioRN = gFunCreateObjWebService(GetType(TalonarioSoapClient))
            ' Created here so CarregaForm can write to it; IncluirAutoConsistente later replaces
            ' it with the warning response, whose codMotivoAnu is passed to the annulment dialog.
            Me.mAutoPesqED = New autoPesqED()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

#Region "[METODOS PRIVADOS]"

    ''' <summary>
    ''' Requires mAutoED to be set. It copies the record into the controls, and removes the vehicle,
    ''' driver, measures and image tabs when the record has no data for them. Service and lookup
    ''' results that come back Nothing leave their boxes blank.
    ''' </summary>
    Private Sub MontaTela()

        Try

            Me.prOAT.CodOrgao = Me.mAutoED.codOat
            Me.txtNsuAinfr.Text = Me.mAutoED.nsuAinfr
            Me.prOTR.CodOrgao = Me.mAutoED.codOtrHom
            Me.txtAgente.Text = Me.mAutoED.idAgente
            Me.txtObs.Text = Me.mAutoED.txtObs
            Me.txtInfoComplementar.Text = Me.mAutoED.txtCompl

            'Veículo

            If Me.mAutoED.indVeic <> 4 Then

                ' indVeic values 1, 2 and 3 get an origin text; any other value that is not 4
                ' leaves the origin box empty while the rest of the tab is still filled.
                If Me.mAutoED.indVeic = 1 Then
                    Me.txtOrigemVeic.Text = "Localizado"
                ElseIf Me.mAutoED.indVeic = 2 Then
                    Me.txtOrigemVeic.Text = "Informado"
                ElseIf Me.mAutoED.indVeic = 3 Then
                    Me.txtOrigemVeic.Text = "Sem Placa"
                End If

                Dim oPaisED As PaisED
                ' A country that is not found leaves the country box blank.
                oPaisED = FunEnd.ConsultaPais(Me.mAutoED.codPaisVeic)
                If oPaisED IsNot Nothing Then Me.txtPaisVeic.Text = oPaisED.NomePais

                Me.txtPlaca.Text = Me.mAutoED.placaVeic
                Me.txtMarca.Text = Me.mAutoED.descrMarcaVeic

                ' The species code is translated only when its Specified flag is set; otherwise
                ' the species box stays empty.
                If Me.mAutoED.codEspecieVeicSpecified Then
                    Me.txtEspecie.Text = goTrataBD().DescrDominio("VEIESPECIES", Me.mAutoED.codEspecieVeic)
                End If

                ' Vehicle lookup is allowed only for country code 156, because
                ' btnLocalizarVeiculo_Click searches by plate alone.
                Me.btnLocalizarVeiculo.Enabled = (Me.mAutoED.codPaisVeic = 156)

            Else

                'Retira a tab veiculo do auto
                Me.tbcAuto.TabPages.RemoveByKey("tabVeiculo")

            End If

            'Mostra infração do auto
            Dim oInfrED As InfracaoED
            ' Shown as code and abbreviation joined by " - ", so Codigo 5010 with Abreviatura
            ' "ABC" displays "5010 - ABC".
            oInfrED = FunSit.BuscarInfracao(Me.mAutoED.codInfr)
            If oInfrED IsNot Nothing Then
                Me.txtInfracao.Text = String.Format("{0} - {1}", oInfrED.Codigo, oInfrED.Abreviatura)
            End If

            'Mostra tempo do auto
            If Me.mAutoED.dthInfracaoSpecified Then
                Me.prData.Text = Me.mAutoED.dthInfracao.ToString("dd/MM/yyyy HH:mm")
            End If

            'Mostra Local do Auto
            Me.prLocal.Text = gFunMontaEndereco(Me.mAutoED)


            Dim oMunicipioED As MunicipioED
            ' The municipality is resolved from codMunicEnd; if it is not found, the box stays
            ' blank.
            oMunicipioED = FunEnd.ConsultaMunicipioCEP(Me.mAutoED.codMunicEnd)
            If oMunicipioED IsNot Nothing Then
                Me.txtMunicipio.Text = oMunicipioED.NomeMunicipio
            End If

            ' The measurement, transporter, shipper and Inmetro panels are filled only when a unit
            ' code or an equipment name exists; otherwise they keep their designer state.
            If Me.mAutoED.codUnidadeSpecified Or Not String.IsNullOrEmpty(Me.mAutoED.equipMed) Then
                'Verifica se existe alguma informação a cerca da medição
                Me.pnlMedicao.Visible = (Me.mAutoED.medicaoSpecified Or Me.mAutoED.limiteSpecified Or Not String.IsNullOrEmpty(Me.mAutoED.equipMed))

                'Obtem informações da unidade de medição
                Dim oUnidadeED As New UnidadeED
                ' Without a unit code, oUnidadeED stays a freshly created UnidadeED, and its
                ' Unidade is what gets appended after each number below.
                If Me.mAutoED.codUnidadeSpecified Then oUnidadeED = FunSit.BuscarUnidade(Me.mAutoED.codUnidade)

                Dim sTextoMedicao As String = ""
                Dim sTextoLimite As String = ""
                Dim sTextoConsiderada As String = ""
                ' Unit code 2 shifts the labels: the measured value is captioned "Excesso", the
                ' limit "Medição" and the considered value "Limite". Any other unit keeps the
                ' normal captions.
                If ((Me.mAutoED.codUnidadeSpecified) AndAlso (Me.mAutoED.codUnidade = 2)) Then
                    sTextoMedicao = "Excesso"
                    sTextoLimite = "Medição"
                    sTextoConsiderada = "Limite"
                Else
                    sTextoMedicao = "Medição"
                    sTextoLimite = "Limite"
                    sTextoConsiderada = "Med.Considerada"
                End If

                'Mostra equipamento
                If Not String.IsNullOrEmpty(Me.mAutoED.equipMed) Then
                    Me.txtEquipto.Text = Me.mAutoED.equipMed
                    Me.txtEquipto.Visible = True
                End If

                'Mostra medição do auto
                If Me.mAutoED.medicaoSpecified Then
                    If String.IsNullOrEmpty(Me.mAutoED.equipMed) Then
                        ' Without an equipment name, the measurement moves up into the equipment
                        ' row so that no blank row appears.
                        Me.txtMedicao.Top = Me.txtEquipto.Top
                    End If
                    Me.txtMedicao.LabelText = sTextoMedicao
                    Me.txtMedicao.Text = String.Format("{0} {1}", Me.mAutoED.medicao.ToString, oUnidadeED.Unidade)
                    Me.txtMedicao.Visible = True
                End If

                'Mostra Limite do auto
                If Me.mAutoED.limiteSpecified Then
                    ' Without a measurement, the limit takes the measurement's column. It always
                    ' takes the measurement's row, which may already have moved up.
                    If Not Me.mAutoED.medicaoSpecified Then
                        Me.txtLimite.Left = Me.txtMedicao.Left
                    End If
                    Me.txtLimite.Top = Me.txtMedicao.Top
                    Me.txtLimite.LabelText = sTextoLimite
                    Me.txtLimite.Text = String.Format("{0} {1}", Me.mAutoED.limite.ToString, oUnidadeED.Unidade)
                    Me.txtLimite.Visible = True
                End If

                'Mostra medição considerada
                If Me.mAutoED.medConsidSpecified Then
                    ' The considered value moves to the first row only when neither the
                    ' measurement nor the limit is shown.
                    If Not Me.mAutoED.medicaoSpecified And Not Me.mAutoED.limiteSpecified Then
                        Me.txtMedConsiderada.Top = Me.txtMedicao.Top
                    End If
                    Me.txtMedConsiderada.LabelText = sTextoConsiderada
                    Me.txtMedConsiderada.Text = String.Format("{0} {1}", Me.mAutoED.medConsid.ToString, oUnidadeED.Unidade)
                    Me.txtMedConsiderada.Visible = True
                End If

                'Tipo da medição
                If Me.mAutoED.tipoMedicaoSpecified Then
                    Dim oTipoMedicao As TipoMedicao = Me.mAutoED.tipoMedicao
                    Me.txtTipoMedicao.Text = DescricaoTipoMedicao(oTipoMedicao)
                    Me.txtTipoMedicao.Visible = True
                End If

                'Transportador
                Me.pnlTransportador.Visible = True 'Se estou na tela é porque estou na parte do Transportador
                ' The transporter fields are filled only when its document type is specified, yet
                ' the panel is shown either way.
                If Me.mAutoED.tipoDocTranspSpecified Then
                    Dim oTipoDoc As CpfCnpj = Me.mAutoED.tipoDocTransp
                    Me.txtNomeTransp.Text = Me.mAutoED.nomeTransp
                    Me.txtTipoDocTransp.Text = DescricaoCpfCnpj(oTipoDoc)
                    Me.txtNroDocTransp.Text = Me.mAutoED.nroDocTransp.ToString
                End If

                'Embarcador
                Me.pnlEmbarcador.Visible = True 'Se estou na tela é porque estou na parte do Embarcador
                ' Same rule as the transporter: the shipper panel is shown even when no document
                ' type is specified and its fields stay empty.
                If Me.mAutoED.tipoDocEmbarcSpecified Then
                    Dim oTipoDoc As CpfCnpj
                    oTipoDoc = Me.mAutoED.tipoDocEmbarc
                    Me.txtNomeEmbarc.Text = Me.mAutoED.nomeEmbarc
                    Me.txtTipoDocEmbarc.Text = DescricaoCpfCnpj(oTipoDoc)
                    Me.txtNroDocEmbarc.Text = Me.mAutoED.nroDocEmbarc.ToString
                End If

                'Inmetro
                Me.pnlInmetro.Visible = Not String.IsNullOrEmpty(Me.mAutoED.nroInmetro) And Me.mAutoED.dtVerifInmetroSpecified
                ' The number is copied even when the panel stays hidden, because the panel appears
                ' only when both the number and the verification date exist.
                Me.txtInmetroNumero.Text = Me.mAutoED.nroInmetro 'Numero
                ' A non-empty marcaInmetro wins over certifInmetro for the certificate box.
                If Not String.IsNullOrEmpty(Me.mAutoED.marcaInmetro) Then 'Certificado do Aferidor
                    Me.txtInmetroCertificado.Text = Me.mAutoED.marcaInmetro
                ElseIf Me.mAutoED.certifInmetroSpecified Then
                    Me.txtInmetroCertificado.Text = Me.mAutoED.certifInmetro.ToString
                End If
                If Me.mAutoED.dtVerifInmetroSpecified Then 'Data de verificação
                    Me.txtInmetroDataVerif.Text = Me.mAutoED.dtVerifInmetro.ToShortDateString
                End If

            End If

            'Condutor
            If ((Me.mAutoED.indCond = 1) Or (Me.mAutoED.indCond = 2)) Then

                'Mostra origem do condutor
                If Me.mAutoED.indCond = 1 Then
                    ' Only indCond 1 or 2 reach this block; any other value removes the driver tab
                    ' below.
                    Me.txtOrigemCond.Text = "Localizado"
                ElseIf Me.mAutoED.indCond = 2 Then
                    Me.txtOrigemCond.Text = "Informado"
                End If

                Dim oPaisED As PaisED
                oPaisED = FunEnd.ConsultaPais(Me.mAutoED.codPaisCond)
                If oPaisED IsNot Nothing Then Me.txtPaisCond.Text = oPaisED.NomePais

                Me.txtNome.Text = Me.mAutoED.nomeCond
                Dim oTipoDoc As TipoDoctoCondutor
                oTipoDoc = Me.mAutoED.tipoDocCond
                Me.txtTipoDoc.Text = DescricaoTipoDoctoCondutor(oTipoDoc)
                Me.txtNumeroDoc.Text = Me.mAutoED.nroDocCond
                Me.txtUF.Text = Me.mAutoED.ufDocCond

                ' Only indAssinatAit equal to 1 shows "Sim"; every other value shows "Não".
                Me.txtAssinouAit.Text = IIf(Me.mAutoED.indAssinatAit = 1, _
                                            "Sim", _
                                            "Não")

                ' Driver lookup needs country code 156 and an actual document; SEM_DOCUMENTO
                ' disables it, matching the guard in btnLocalizaCondutor_Click.
                Me.btnLocalizaCondutor.Enabled = ((Me.mAutoED.codPaisCond = 156) And Not (oTipoDoc = TipoDoctoCondutor.SEM_DOCUMENTO))

            Else

                'Retira a tab Condutor do auto
                Me.tbcAuto.TabPages.RemoveByKey("tabCondutor")

            End If

            'Medidas administrativas
            If Me.mAutoED.txtMedidaAdm IsNot Nothing Then
                Me.lstMedidas.ForeColor = FunCtrl.DefaultForeColorReadOnly
                Dim vMedidasAdm() As String
                ' txtMedidaAdm holds semicolon-separated codes 1 to 9; "1;3", for example, lists
                ' vehicle retention and CNH/permit collection. A code outside that set adds a
                ' blank list item, since sDescr stays "".
                vMedidasAdm = Me.mAutoED.txtMedidaAdm.Split(";")

                If vMedidasAdm.Length > 0 Then
                    Dim oSb As New System.Text.StringBuilder
                    For i As Integer = 0 To vMedidasAdm.Length - 1
                        Dim sDescr As String
                        sDescr = ""
                        Select Case (vMedidasAdm(i))
                            Case "1"
                                sDescr = "Retenção do veículo"
                            Case "2"
                                sDescr = "Remoção do veículo"
                            Case "3"
                                sDescr = "Recolhimento da CNH/Permissão"
                            Case "4"
                                sDescr = "Recolhimento do Certificado de Registro (CRV)"
                            Case "5"
                                sDescr = "Recolhimento do CRLV"
                            Case "6"
                                sDescr = "Transbordo do excesso de carga"
                            Case "7"
                                sDescr = "Realização de teste de dosagem de alcoolemia ou perícia (Teste de Alcoolemia)"
                            Case "8"
                                sDescr = "Recolhimento de animais"
                            Case "9"
                                sDescr = "Realização de exames"
                        End Select
                        Me.lstMedidas.Items.Add(sDescr)
                    Next
                End If
                Me.txtObsMedAdm.Text = Me.mAutoED.txtObsMedidaAdm
            Else
                ' The measures tab is removed only when txtMedidaAdm is Nothing.
                Me.tbcAuto.TabPages.RemoveByKey("tabMedidasAdm")
            End If

            'Imagens
            If Me.mAutoED.indImagemSpecified Then
                ' The image tab survives only when indImagem is specified and differs from 1.
                If Me.mAutoED.indImagem = 1 Then
                    Me.tbcAuto.TabPages.RemoveByKey("tabImagem")
                End If
            Else
                Me.tbcAuto.TabPages.RemoveByKey("tabImagem")
            End If

            'Se a situação for Aguarda Distribuição (9) ou o indicador do veiculo for não 
            'encontrado desabilita o botão de inclusão
            If (Me.mAutoED.indSituacaoSpecified And (Me.mAutoED.indSituacao = 9) Or (Me.mAutoED.indVeic = 4)) Then
                ' btnIncluirAnulado is left enabled, so such records can still be annulled.
                Me.btnIncluirConsistente.Enabled = False
            End If

        Catch ex As Exception
            ' Rethrows with the same message and keeps the original as the inner exception;
            ' CarregaForm or the button handlers deal with it.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the annulment dialog in Individual mode with the record and mAutoPesqED.codMotivoAnu.
    ''' When called from IncluirAutoConsistente, that motive comes from the last incluiAuto
    ''' response. On OK it sets Anular, sets indSituacao to 5 and closes; on any other dialog result
    ''' the form stays open.
    ''' </summary>
    Private Function IncluirAutoAnulado() As Boolean

        Dim oFrmInclusao As New FrmInclusaoAutoAnulado(FrmInclusaoAutoAnulado.TipoTela.Individual, Me.mAutoED, Me.mAutoPesqED.codMotivoAnu)
        If oFrmInclusao.CarregaForm() = Windows.Forms.DialogResult.OK Then
            Me.mResult = Result.Anular
            Me.mAutoED.indSituacao = 5
            Me.Close()
        End If

    End Function

    ''' <summary>
    ''' Runs a two-step inclusion. The first incluiAuto call sends only nroIntAuto, and a response
    ''' without indAviso means the record was included. Otherwise the warning is shown with buttons
    ''' chosen by indAviso. Incluir re-sends with respAviso 1 to confirm, Anular switches to the
    ''' annulment dialog, and any other answer leaves the form open.
    ''' </summary>
    Private Sub IncluirAutoConsistente()

        Try

            Dim oAutoPesqED As New autoPesqED

            Dim oFrm As New ConfirmacaoDialog
            Dim oResult As ConfirmacaoDialog.Result

            oAutoPesqED.nroIntAuto = Me.mAutoED.nroIntAuto
            oAutoPesqED.nroIntAutoSpecified = True
            Try

                Me.Cursor = Cursors.WaitCursor
                ' An exception from this first call is not propagated: the Catch below shows its
                ' message with an Anular option instead.
                oAutoPesqED = Me.mTalonarioRN.incluiAuto(oAutoPesqED)
                Me.Cursor = Cursors.Default
                If Not oAutoPesqED.indAvisoSpecified Then
                    FunGen.Aviso("Auto incluido com sucesso.", Nothing)
                    Me.mResult = Result.Incluir
                    Me.mAutoED.indSituacao = 4
                    Me.Close()
                    Exit Sub
                End If

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                oResult = oFrm.Show(ex.Message, "Inclusão de AIT", ConfirmacaoDialog.OpcoesBotao.Anular)
                If oResult = ConfirmacaoDialog.Result.Anular Then
                    IncluirAutoAnulado()
                End If
                Exit Sub
            End Try

            ' Keeps the warning response so that IncluirAutoAnulado reads its codMotivoAnu if the
            ' operator chooses to annul.
            Me.mAutoPesqED = oAutoPesqED

            oResult = oFrm.Show(oAutoPesqED.msgAviso.Trim(), "Inclusão de AIT", oAutoPesqED.indAviso)
            If oResult = ConfirmacaoDialog.Result.Incluir Then
                ' nroIntAuto is written again on the reused response object, so the confirming
                ' call names the same record.
                oAutoPesqED.nroIntAuto = Me.mAutoED.nroIntAuto
                oAutoPesqED.nroIntAutoSpecified = True
                oAutoPesqED.respAviso = 1
                oAutoPesqED.respAvisoSpecified = True

                Me.Cursor = Cursors.WaitCursor
                ' An exception from the confirming call goes to the outer Catch and then to
                ' TrataErro in btnIncluirConsistente_Click, leaving the form open with mResult
                ' unchanged.
                oAutoPesqED = Me.mTalonarioRN.incluiAuto(oAutoPesqED)
                Me.Cursor = Cursors.Default

                Me.mResult = Result.Incluir
                Me.mAutoED.indSituacao = 4
                Me.Close()
            ElseIf oResult = ConfirmacaoDialog.Result.Anular Then
                IncluirAutoAnulado()
            End If
            ' Reached after an Anular answer or any other non-Incluir answer.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

#Region "[EVENTOS CONTROLES]"

#Region "[BOTÕES DE COMANDO]"

    ''' <summary>
    ''' Searches by the record's plate with ConsultaPreMercosul set and uses only the first result.
    ''' Plate, make and species are each compared with the displayed text, and both boxes of a
    ''' mismatching pair turn red.
    ''' </summary>
    Private Sub btnLocalizarVeiculo_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarVeiculo.Click

        Try

            Dim oVeiSel As New VeiSel
            oVeiSel.ConsultaPreMercosul = True
            Me.Cursor = Cursors.WaitCursor
            ' When Localizar returns False, nothing is filled and no message is shown, unlike the
            ' driver lookup.
            If oVeiSel.Localizar(Me.mAutoED.placaVeic, String.Empty, String.Empty) Then
                Me.Cursor = Cursors.Default
                If oVeiSel.QtdItensLista > 0 Then
                    Me.txtPaisVeicBase.Text = Me.txtPaisVeic.Text
                    Me.txtPlacaBase.Text = oVeiSel.getVeiculo(0).Placa
                    Me.txtMarcaBase.Text = oVeiSel.getVeiculo(0).DescrMarca
                    Me.txtEspecieBase.Text = oVeiSel.getVeiculo(0).DescrEspecie
                    If Not Me.txtPlaca.Text = Me.txtPlacaBase.Text Then
                        CType(Me.txtPlaca, Control).ForeColor = System.Drawing.Color.Red
                        CType(Me.txtPlacaBase, Control).ForeColor = System.Drawing.Color.Red
                    End If
                    If Not Me.txtMarca.Text = Me.txtMarcaBase.Text Then
                        CType(Me.txtMarca, Control).ForeColor = System.Drawing.Color.Red
                        CType(Me.txtMarcaBase, Control).ForeColor = System.Drawing.Color.Red
                    End If
                    If Not Me.txtEspecie.Text = Me.txtEspecieBase.Text Then
                        CType(Me.txtEspecie, Control).ForeColor = System.Drawing.Color.Red
                        CType(Me.txtEspecieBase, Control).ForeColor = System.Drawing.Color.Red
                    End If

                End If
            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Maps the record's driver document type onto TipoDocumento for CondSel. CNH, PGU and CPF
    ''' numbers pass through Val, so "00123" becomes "123". Civil and military identities are
    ''' searched with the fixed UF "RS" in addition to the record's UF.
    ''' </summary>
    Private Sub btnLocalizaCondutor_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizaCondutor.Click

        Try

            Dim oTipoDocCond As TipoDoctoCondutor
            oTipoDocCond = Me.mAutoED.tipoDocCond

            If oTipoDocCond <> Modulo.TipoDoctoCondutor.SEM_DOCUMENTO Then

                Dim sNroDoc As String
                Dim sTipoDoc As TipoDocumento
                Dim sUf As String
                sUf = ""

                sNroDoc = Me.mAutoED.nroDocCond
                Select Case oTipoDocCond
                    Case Modulo.TipoDoctoCondutor.CNH_NOVA
                        sTipoDoc = TipoDocumento.CNH
                        sNroDoc = Val(sNroDoc)
                    Case Modulo.TipoDoctoCondutor.PGU
                        sTipoDoc = TipoDocumento.Permissao
                        sNroDoc = Val(sNroDoc)
                    Case Modulo.TipoDoctoCondutor.IDENT_CIVIL
                        sTipoDoc = TipoDocumento.RG
                        sUf = "RS"
                    Case Modulo.TipoDoctoCondutor.IDENT_MILITAR
                        sTipoDoc = TipoDocumento.Ident_Militar
                        sUf = "RS"
                    Case Modulo.TipoDoctoCondutor.CPF
                        sTipoDoc = TipoDocumento.CPF
                        sNroDoc = Val(sNroDoc)
                End Select

                Me.Cursor = Cursors.WaitCursor

                Dim oCondSel As New CondSel
                If oCondSel.LocalizarPorDocumento(sTipoDoc, sNroDoc, Me.mAutoED.ufDocCond, sUf) Then
                    Me.Cursor = Cursors.Default

                    If oCondSel.QtdItensLista > 0 Then
                        Dim oCondEd As CondutorED
                        ' A single match is used directly. Several matches open
                        ' SelecionaCondutorDialog, and cancelling it leaves without changing
                        ' anything.
                        If oCondSel.QtdItensLista = 1 Then
                            oCondEd = oCondSel.getCondutor(0)
                        Else
                            Dim oFrm As New SelecionaCondutorDialog(oCondSel.ListaCondutor)
                            Dim oResult As DialogResult
                            oResult = oFrm.Show
                            If oResult = Windows.Forms.DialogResult.OK Then
                                oCondEd = oFrm.CondutorSelecionado
                            Else
                                Exit Sub
                            End If
                        End If

                        Me.txtPaisCondBase.Text = Me.txtPaisCond.Text
                        ' Only the name comes from the located driver; the document number and UF
                        ' repeat the record, so the name is the only field compared.
                        Me.txtNomeBase.Text = oCondEd.CondNome
                        Me.txtTipoDocBase.Text = Modulo.DescricaoTipoDoctoCondutor(oTipoDocCond)
                        Me.txtNumeroDocBase.Text = Me.mAutoED.nroDocCond
                        Me.txtUFBase.Text = Me.mAutoED.ufDocCond

                        If Not Me.txtNome.Text = Me.txtNomeBase.Text Then
                            CType(Me.txtNome, Control).ForeColor = System.Drawing.Color.Red
                            CType(Me.txtNomeBase, Control).ForeColor = System.Drawing.Color.Red
                        End If
                    End If
                Else
                    ' Shown only when LocalizarPorDocumento returns False; a True result with no
                    ' items shows nothing.
                    FunGen.Aviso("Condutor não localizado", Nothing)
                End If
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Errors escaping IncluirAutoConsistente are reported here, and the form stays open for
    ''' another attempt.
    ''' </summary>
    Private Sub btnIncluirConsistente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirConsistente.Click
        Try
            IncluirAutoConsistente()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnIncluirAnulado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirAnulado.Click
        Try
            IncluirAutoAnulado()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnFechar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

#End Region

#Region "[GUIAS]"

    ''' <summary>
    ''' The flag is cleared before Carrega, so a failed load is not retried when the tab is entered
    ''' again.
    ''' </summary>
    Private Sub tabImagem_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabImagem.Enter
        Try
            If Me.bCarregarFotos Then
                Me.bCarregarFotos = False
                Me.prFotoAuto.Carrega(Me.mAutoED)
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#End Region

#Region "[METODOS PUBLICOS]"

    ''' <summary>
    ''' This is the entry point, and it must run before the form is shown. It throws when the
    ''' service returns Nothing, and it wraps every exception with the same message. It fills the
    ''' screen, shows the form through ShowForm, and then returns mResult as set by the buttons.
    ''' </summary>
    Public Function CarregaForm(ByVal nroIntAuto As Long) As Result
        Try

            'Obter dados do auto
            Dim oAutoED As New autoED
            oAutoED.nroIntAuto = nroIntAuto
            oAutoED.nroIntAutoSpecified = True
            ' The request object is replaced by the service's response, which may be Nothing.
            oAutoED = Me.mTalonarioRN.consultaSimplesAuto(oAutoED)

            If oAutoED Is Nothing Then
                Throw New Exception("Auto de infração de Trânsito não encontrado")
            End If

            ' Every other method reads this record, so it has to be set before MontaTela runs.
            Me.mAutoED = oAutoED
            Me.mAutoPesqED.nroIntAuto = Me.mAutoED.nroIntAuto
            'Esta sempre MARTELADO
            Me.mAutoPesqED.nroIntAuto = -1

            'Monta a tela de inclusão
            MontaTela()

            JalsaRia.CFunGen.ShowForm(Me, True)

            Return Me.mResult

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

End Class
