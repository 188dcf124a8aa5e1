' Shows one CNH recolhimento request: CarregaForm fetches its record from the
' HabRecRecolhimentoCnh service by request number, keeps it in mRecExecED, prepares the result and
' posse combos and the window title, then calls populaCampos before showing the form. populaCampos
' copies the record into the header, the collected-driver fields and the document fields, then
' hands off to helpers that fill the identified-driver fields, add or remove the tabs and build
' the homologation fields. All helpers read mRecExecED, so it must be loaded first. miTipoRecolhe,
' set in populaCampos, must be set before montaRecolheHomologacao reads it.
Imports PRILAREN.Modulo
Imports PRILAREN.Automodulo
Imports System.Text
Imports JalsaRia
Imports ObveTra
Imports ZALVORO.CGpnGen
Imports ZALVORO.CGPNEnumerados
Imports ZALVORO


Partial Public Class frmRecolhimentoCNH
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns whatever mbOK holds once ShowForm returns; any failure during loading is rethrown as
    ''' a new exception, so the caller gets either that flag or an exception.
    ''' </summary>
    Public Function CarregaForm(ByVal lNroReq As Long) As Boolean

        Try

            ' Stored before anything else because the title built below formats this number.
            mlNroReq = lNroReq
            prListaProcessos.SetTrataBD(goGeral.TrataBD())

            'busca dados do recolhimento
            Using wsCon As New HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImplClient(GetBind(), GetEndpointAddress("HabRecRecolhimentoCnh"))

                gSubSetaDadosSessao(wsCon)

                Dim recExecED As New ZALVORO.HabRecRecolhimentoCnhWS.recExecucaoED
                recExecED.nroRequerimento = lNroReq
                ' The Specified flag must be set, or the XML proxy omits nroRequerimento from the
                ' request.
                recExecED.nroRequerimentoSpecified = True

                recExecED = wsCon.consultaRecolhimento(recExecED)

                ' A Nothing reply means no record exists; the exception reaches the Catch below
                ' and the form is never shown.
                If recExecED Is Nothing Then
                    Throw New Exception("Registro não encontrado")
                End If

                ' Assigned only after the null check, so every later helper can dereference
                ' mRecExecED without testing it.
                mRecExecED = recExecED

            End Using

            moGpdReq = goGpdReq
            moGpdGen = goTrataBD.CreateCGpdGen()

            ' If no CGpdGen object is created, the service code stays unset and prResultado is
            ' left unfilled.
            If Not moGpdGen Is Nothing Then
                miCodServ = moGpdGen.BuscaCodServico("REC-CNH")

                moGpdGen.MontaComboResultServ(prResultado, miCodServ, True)
                prResultado.SelectedIndex = 0
            End If

            Me.Text = Me.Text + " [" + moGpdReq.FormataNroReq(mlNroReq, "REC-CNH") + "]"

            goTrataBD.MontaComboDominio(prCboPosse, "HABCNHTPPOSSE", False, True)
            ' This default posse can be replaced by "IGNORADA" in populaCampos when the document
            ' type is BO.
            prCboPosse.Text = "CALMETEC"

            ' Montagem da Tela

            populaCampos()

            ' Called after populaCampos, so every field is filled before the form appears.
            goGeral.ShowForm(Me, True)

            Return mbOK

        Catch ex As Exception
            ' Keeps the original message and attaches the caught exception as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Order matters: miTipoRecolhe is set here before montaRecolheHomologacao, and
    ''' montaCondutorIdentificado runs after prUltForm is first set so it can overwrite it.
    ''' </summary>
    Private Sub populaCampos()
        'monta parte superior
        Dim sbTexto As New StringBuilder()

        sbTexto.Append(mRecExecED.cnhNroForm)

        ' The suffix is added only when the flag is both specified and true, e.g. form "123"
        ' becomes "123 - Ilegível".
        If mRecExecED.indIlegivelSpecified Then
            If mRecExecED.indIlegivel Then
                sbTexto.Append(" - Ilegível")
            End If
        End If

        prNroFormCnh.Text = sbTexto.ToString()

        ' When recCnhED is present, montaCondutorIdentificado, called below, sets prUltForm again
        ' from a form-number comparison.
        If Not mRecExecED.recCnhED Is Nothing Then

            If mRecExecED.ultimoFormularioSpecified Then
                If mRecExecED.ultimoFormulario Then
                    prUltForm.Text = "SIM"
                Else
                    prUltForm.Text = "NÃO"
                End If
            Else
                prUltForm.Text = "INDETERMINADO"
            End If

        Else
            prUltForm.Text = "INDETERMINADO"
        End If

        ' An unspecified flag is treated the same as false: "NÃO" and unchecked.
        If mRecExecED.cnhDanificadaProtocoloSpecified Then

            If mRecExecED.cnhDanificadaProtocolo Then
                prCnhDanificadaProt.Text = "SIM"
                chkCnhDanificada.Checked = True
            Else
                prCnhDanificadaProt.Text = "NÃO"
                chkCnhDanificada.Checked = False
            End If

        Else
            prCnhDanificadaProt.Text = "NÃO"
            chkCnhDanificada.Checked = False

        End If

        'monta dados recolhido
        prNome.Text = mRecExecED.nome
        ' See formataCNH for the joined text; an empty UF or category is left out.
        prCnh.Text = Me.formataCNH(mRecExecED.cnhTipo, mRecExecED.cnhNumero, mRecExecED.cnhUf, mRecExecED.categoria)

        prSamdValid.Text = JalsaRia.CFunGen.ForData(mRecExecED.cnhSamdValidade)
        prSamdEmissao.Text = JalsaRia.CFunGen.ForData(mRecExecED.cnhSamdEmissao)

        'Tenta pegar dados do condutor na gravaçao
        Me.montaCondutorIdentificado(False)

        'monta dados do documento de recolhimento
        If mRecExecED.tipoDocRecolheSpecified Then
            ' The numeric type is shown as its description from the GPDTPDOCTORECOLHE domain.
            prBoTipo.Text = goTrataBD.DescrDominio("GPDTPDOCTORECOLHE", mRecExecED.tipoDocRecolhe)

            ' Kept in a field for montaRecolheHomologacao; when the type is not specified, the
            ' field keeps its previous value.
            miTipoRecolhe = mRecExecED.tipoDocRecolhe

            ' A BO document overrides the default posse and makes the combo read-only.
            If miTipoRecolhe = CInt(GPNTpRecolhe.BO) Then
                prCboPosse.Text = "IGNORADA"
                prCboPosse.ReadOnly = True
            End If
        End If

        ' The date is written only when specified; the organ and number are copied as they are.
        If mRecExecED.samdDocRecolheSpecified Then prBoData.Text = JalsaRia.CFunGen.ForData(mRecExecED.samdDocRecolhe)
        prBoOrgao.Text = mRecExecED.orgaoDocRecolhe
        prBoNumero.Text = mRecExecED.nroDocRecolhe

        'monta dados complementares (obrigatorio se recolher com impedimento)
        If mRecExecED.codOat <> 0 Then
            ' A zero codOat means no OAT, so the OAT and series fields stay empty together.
            prOAT.Text = CStr(mRecExecED.codOat)
            prSerie.Text = mRecExecED.nsuAinfr
        End If

        ' Zero codes leave the motive and origin fields empty instead of looking up a domain
        ' description.
        If mRecExecED.codGddMotivoRecolhimento <> 0 Then
            prMotivo.Text = goTrataBD.DescrDominio("GPDMOTIVORECOLHECNH", mRecExecED.codGddMotivoRecolhimento)
        End If

        If mRecExecED.codGddOrigemRecolhe <> 0 Then
            prOrigRecolhe.Text = goTrataBD.DescrDominio("GPDORIGEMRECOLHECNH", mRecExecED.codGddOrigemRecolhe)
        End If

        prMunicRemet.Text = mRecExecED.municRemetente
        prDataAbert.Text = JalsaRia.CFunGen.ForData(mRecExecED.samdAbertProtocolo)
        prDataRecolhe.Text = JalsaRia.CFunGen.ForData(mRecExecED.samdRecolheProtocolo)

        'monta recolhimento ativo
        Me.montaRecolhimentoAtivo()

        'monta recolhimento homolog
        Me.montaRecolheHomologacao()

        'monta arquivamento ativo
        Me.montaAbaArquivamentoAtivo()

        'monta tela
        Me.montaTela()
    End Sub

    ''' <summary>
    ''' Everything here depends on recCnhED. When it is present, the flags are set, the cached
    ''' archive result is cleared, and the identified driver's data is shown. Process verification
    ''' runs only when bCarregaProcs is True, and populaCampos passes False.
    ''' </summary>
    Private Sub montaCondutorIdentificado(ByVal bCarregaProcs As Boolean)
        'monta dados do condutor na gravação
        Dim bCnhIdentificado As Boolean = Not mRecExecED.recCnhED Is Nothing

        If bCnhIdentificado Then
            mbCarregaProcessos = True
            mbCarregaArquivamento = True
            mRecExecArqquivadoED = Nothing

            prNroFormCnhIdent.Text = mRecExecED.recCnhED.cnhNroForm
            prSituacaoCond.Text = mRecExecED.recCnhED.cnhSituacaoMensagem

            prNomeIdent.Text = mRecExecED.recCnhED.nome
            prCnhIdent.Text = Me.formataCNH(mRecExecED.recCnhED.cnhTipo, mRecExecED.recCnhED.cnhNumero, mRecExecED.recCnhED.cnhUf, mRecExecED.recCnhED.cnhCategoria)

            prSamdValidIdent.Text = JalsaRia.CFunGen.ForData(mRecExecED.recCnhED.cnhSamdValidade)
            prSamdEmissaoIdent.Text = JalsaRia.CFunGen.ForData(mRecExecED.recCnhED.cnhSamdEmissao)

            ' The identified CNH counts as the last form only when its form number equals the
            ' collected one, e.g. "100" against "101" gives "Não".
            If mRecExecED.recCnhED.cnhNroForm <> mRecExecED.cnhNroForm Then
                prUltForm.Text = "Não"
            Else
                prUltForm.Text = "Sim"
            End If

            If bCarregaProcs Then
                Me.verificaRecolhimentoGPN()

            End If
        End If

        ' The buttons are set on both paths, so they are disabled whenever no driver is
        ' identified.
        bnInfracoes.Enabled = bCnhIdentificado
        btnProcessos.Enabled = bCnhIdentificado
        btnBloqueios.Enabled = bCnhIdentificado
        btnImpedimentos.Enabled = bCnhIdentificado
        btnHistorico.Enabled = bCnhIdentificado

    End Sub

    ''' <summary>
    ''' Adds the active-recolhimento tab only when cnhRecolhidaArq3ED exists; the Contains check
    ''' keeps the page from being added twice on a second call.
    ''' </summary>
    Private Sub montaRecolhimentoAtivo()

        Dim bRecolhimentoAtivo As Boolean = Not mRecExecED.cnhRecolhidaArq3ED Is Nothing

        If bRecolhimentoAtivo Then
            If Not tbcRecolhe.TabPages.Contains(tabRecolhimento) Then
                tbcRecolhe.TabPages.Add(tabRecolhimento)
            End If

            dthRecolheAtivo.Text = JalsaRia.CFunGen.ForData(mRecExecED.cnhRecolhidaArq3ED.samdRec)
            prPosseRecolheAtivo.Text = mRecExecED.cnhRecolhidaArq3ED.posseAtual

            ' Type 1 is shown as a CNH: the number field becomes the form number and the document
            ' date and organ are hidden. Other types show their domain description plus the
            ' document fields.
            If mRecExecED.cnhRecolhidaArq3ED.tpDocto = 1 Then

                prTpRecolheAtivo.Text = "CNH"
                prNroDocRecolheAtivo.LabelText = "Formulário:"
                prNroDocRecolheAtivo.Text = mRecExecED.cnhRecolhidaArq3ED.nroFormCnh
                dthDocRecolheAtivo.Visible = False
                prOrgDocRecolheAtivo.Visible = False

            Else

                prTpRecolheAtivo.Text = goTrataBD.DescrDominio("GPDTPDOCTORECOLHE", mRecExecED.cnhRecolhidaArq3ED.tpDocto)
                prNroDocRecolheAtivo.LabelText = "Número:"
                prNroDocRecolheAtivo.Text = mRecExecED.cnhRecolhidaArq3ED.nroDocto
                dthDocRecolheAtivo.Text = JalsaRia.CFunGen.ForData(mRecExecED.cnhRecolhidaArq3ED.samdDocto)
                prOrgDocRecolheAtivo.Text = mRecExecED.cnhRecolhidaArq3ED.orgaoDocto
                dthDocRecolheAtivo.Visible = True
                prOrgDocRecolheAtivo.Visible = True

            End If
        Else
            tbcRecolhe.TabPages.Remove(tabRecolhimento)
        End If

    End Sub

    ''' <summary>
    ''' Only shows or hides the archive tab; montaArquivamentoAtivo fills the tab's fields.
    ''' </summary>
    Private Sub montaAbaArquivamentoAtivo()

        Dim bArquivamentoAtivo As Boolean = Not mRecExecED.recArquivado Is Nothing

        If bArquivamentoAtivo Then
            If Not tbcRecolhe.TabPages.Contains(tabArquivamento) Then
                tbcRecolhe.TabPages.Add(tabArquivamento)
            End If

        Else
            tbcRecolhe.TabPages.Remove(tabArquivamento)
        End If

    End Sub

    ''' <summary>
    ''' Queries the archive by the identified driver's individual code, so it needs recCnhED to be
    ''' non-null. The reply is cached in mRecExecArqquivadoED, which montaCondutorIdentificado
    ''' clears.
    ''' </summary>
    Private Sub montaArquivamentoAtivo()

        Using proxy As New HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImplClient(GetBind(), GetEndpointAddress("HabRecRecolhimentoCnh"))
            gSubSetaDadosSessao(proxy)

            Dim arquivaAtivoED As New ZALVORO.HabRecRecolhimentoCnhWS.recRecolhimentoCnhED
            arquivaAtivoED.codIndiv = mRecExecED.recCnhED.codIndivKgid251
            arquivaAtivoED.codIndivSpecified = True

            mRecExecArqquivadoED = proxy.consultaArquivamento(arquivaAtivoED)

            If Not mRecExecArqquivadoED Is Nothing Then
                ' Unlike the other dates, dtRecolhe is shown with CStr rather than ForData.
                dthArquivaAtivo.Text = CStr(mRecExecArqquivadoED.recArquivado.dtRecolhe)
                prPosseArquivaAtivo.Text = mRecExecArqquivadoED.recArquivado.posseAtual

                ' A specified document type means a non-CNH document with number, date and organ;
                ' otherwise the CNH form number is shown and the date and organ are hidden.
                If mRecExecArqquivadoED.tipoDocRecolheSpecified Then
                    prTipoArquivaAtivo.Text = goTrataBD.DescrDominio("GPDTPDOCTORECOLHE", mRecExecArqquivadoED.tipoDocRecolhe)
                    prNumeroArquivaAtivo.LabelText = "Número:"
                    prNumeroArquivaAtivo.Text = mRecExecArqquivadoED.nroDocRecolhe
                    dtDocArquivaAtivo.Text = JalsaRia.CFunGen.ForData(mRecExecArqquivadoED.samdDocRecolhe)
                    prOrgArquivaAtivo.Text = mRecExecArqquivadoED.orgaoDocRecolhe
                    dtDocArquivaAtivo.Visible = True
                    prOrgArquivaAtivo.Visible = True
                Else
                    prTipoArquivaAtivo.Text = "CNH"
                    prNumeroArquivaAtivo.LabelText = "Formulário:"
                    prNumeroArquivaAtivo.Text = mRecExecArqquivadoED.cnhNroForm
                    dtDocArquivaAtivo.Visible = False
                    prOrgArquivaAtivo.Visible = False
                End If

            End If
        End Using

    End Sub

    ''' <summary>
    ''' Turns the code from defineRecolhimento into an action label; any code other than 1, 2, 3 or
    ''' 5 clears the label.
    ''' </summary>
    Private Sub montaAcao()
        Dim sTipo As String = Me.defineRecolhimento()

        Select Case sTipo
            Case "1"
                If mRecExecED.cnhRecolhidaArq3ED Is Nothing Then
                    prAcao.Text = "Novo recolhimento"
                Else
                    ' Code 1 with an active recolhimento compares its date with the homologation
                    ' date: different values give "Alteração", equal values give "Troca de Posse".
                    If mRecExecED.cnhRecolhidaArq3ED.samdRec <> prDataRecolheHomolog.SAMD Then
                        prAcao.Text = "Alteração de recolhimento"
                    Else
                        prAcao.Text = "Troca de Posse"
                    End If
                End If

            Case "2"
                prAcao.Text = "Arquivamento de CNH"

            Case "3"
                prAcao.Text = "Substituição de documento"

            Case "5"
                prAcao.Text = "Descarte"

            Case Else
                prAcao.Text = ""

        End Select


    End Sub

    ''' <summary>
    ''' Builds the homologation fields from miTipoRecolhe. For a CNH, the date comes from the active
    ''' recolhimento if one exists, otherwise from the protocol. For a BO it is the protocol opening
    ''' date, and for other types it is the document date.
    ''' </summary>
    Private Sub montaRecolheHomologacao()
        'monta dados do documento de recolhimento
        If miTipoRecolhe = CInt(GPNTpRecolhe.CNH) Then
            If Not mRecExecED.cnhRecolhidaArq3ED Is Nothing Then
                prDataRecolheHomolog.SAMD = mRecExecED.cnhRecolhidaArq3ED.samdRec
            Else
                prDataRecolheHomolog.SAMD = mRecExecED.samdRecolheProtocolo
            End If

            ' For an illegible form, the identified CNH's number and emission date are used; if no
            ' CNH was identified, these two fields are left unchanged.
            If Not mRecExecED.indIlegivel Then
                prNroDocHomolog.Text = CStr(mRecExecED.cnhNroForm)
                prDtDocHomolog.SAMD = CStr(mRecExecED.cnhSamdEmissao)
            Else

                If Not mRecExecED.recCnhED Is Nothing Then
                    prNroDocHomolog.Text = CStr(mRecExecED.recCnhED.cnhNroForm)
                    prDtDocHomolog.SAMD = CStr(mRecExecED.recCnhED.cnhSamdEmissao)
                End If

            End If

        Else
            If miTipoRecolhe = CInt(GPNTpRecolhe.BO) Then
                prDataRecolheHomolog.SAMD = CStr(mRecExecED.samdAbertProtocolo)
            Else
                prDataRecolheHomolog.SAMD = CStr(mRecExecED.samdDocRecolhe)
            End If

            prTipoRecolheHomolog.Text = goTrataBD.DescrDominio("GPDTPDOCTORECOLHE", miTipoRecolhe)
            prNroDocHomolog.Text = mRecExecED.nroDocRecolhe
            prDtDocHomolog.SAMD = mRecExecED.samdDocRecolhe
            prOrgDocHomolog.Text = mRecExecED.orgaoDocRecolhe
        End If

    End Sub

    ''' <summary>
    ''' Joins the model name, number, UF and category with " - ", e.g. MODELO_NOVO, "123", "SP", "B"
    ''' gives "Modelo novo - 123 - SP - B". An unrecognised type still adds the separator, giving "
    ''' - 123".
    ''' </summary>
    Private Function formataCNH(ByVal tipo As Short, ByVal nro As String, ByVal uf As String, ByVal categoria As String) As String
        Dim sbTexto As New StringBuilder

        If tipo = CInt(GPNTpCNH.MODELO_ANT) Then
            sbTexto.Append("Modelo antigo")
        ElseIf tipo = CInt(GPNTpCNH.MODELO_NOVO) Then
            sbTexto.Append("Modelo novo")
        ElseIf tipo = CInt(GPNTpCNH.ESTRANGEIRA) Then
            sbTexto.Append("Estrangeira")
        End If

        sbTexto.Append(" - ")
        sbTexto.Append(nro)

        ' In VB a Nothing string equals "", so a missing UF or category is omitted just like an
        ' empty one.
        If uf <> "" Then
            sbTexto.Append(" - ")
            sbTexto.Append(uf)
        End If

        If categoria <> "" Then
            sbTexto.Append(" - ")
            sbTexto.Append(categoria)
        End If

        Return sbTexto.ToString()
    End Function


End Class
