' Manages an administrative penalty or measure record for one driver in a user control with three
' modes, chosen by which constructor runs. The modes are a new record ("I"), editing a stored
' record ("A"), and a read-only details view ("D"). Each constructor fills the combos first and
' then copies values from the incoming data objects into the controls. The flags mbDetalhes and
' mbAbriuTela let the event handlers tell load-time value changes from user edits. Callers read
' the result through the two RecuperarProcessoManual overloads: one builds a fresh record from the
' controls, and the other compares the controls with the copy kept at load and returns Nothing
' when nothing changed. Every web service call opens its own client in a Using block and passes it
' through CGpnGen.gSubSetaDadosSessao before calling it.
Imports JalsaRia
Imports ZALVORO

Public Class ucAdministrativa : Implements ICadastroProcessoManual

    ''' <summary>
    ''' Baseline for change detection: the edit constructor clones the stored record into it, and
    ''' RecuperarProcessoManual(True) clones it again so the baseline is never modified. In the
    ''' other two modes it stays a blank instance.
    ''' </summary>
    Private moProcessoManual As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
    ''' <summary>
    ''' Supplies codIndiv, tpRegistro and registro to new records and the individual code for the
    ''' benefit check in cbOrigem_SelectedIndexChanged. The details constructor never sets it.
    ''' </summary>
    Private moCondutorED As GpnCondutorWS.condutorGpnED
    ''' <summary>
    ''' Process type driving the code checks (12, 13, 17), indReterCnh, and the default penalty id
    ''' read by RecuperarPenaPadrao on Load. In edit mode it is a fresh copy of the stored record's
    ''' nested type.
    ''' </summary>
    Private moTipoProcessoPenalidade As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
    ''' <summary>
    ''' Set only by the details constructor, before any combo is filled. The combo handlers test it
    ''' so they don't reload or overwrite values in the read-only view.
    ''' </summary>
    Private mbDetalhes As Boolean = False
    ''' <summary>
    ''' "I", "A" or "D" depending on the constructor. TabControl_SelectedIndexChanged acts only on
    ''' "I", and the "not required" checkbox notice and the benefit check read "A".
    ''' </summary>
    Private msFuncao As String
    ''' <summary>
    ''' False while the edit constructor is still loading values, so handlers fired by those
    ''' assignments skip user-facing checks and notices. It becomes True only after the whole load
    ''' succeeds, and the new-record constructor never sets it.
    ''' </summary>
    Private mbAbriuTela As Boolean

    ''' <summary>
    ''' New-record mode: stores the driver and process type, fills the combos, and leaves the
    ''' penalty selection to RecuperarPenaPadrao, which runs when the control loads.
    ''' </summary>
    Public Sub New(ByVal condutorED As GpnCondutorWS.condutorGpnED, ByVal oTppED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
        InitializeComponent()

        Try
            moCondutorED = condutorED
            moTipoProcessoPenalidade = oTppED
            ' A new record never shows the notify-driver field. The edit and details constructors
            ' decide its visibility by process code instead.
            Me.prNotificaCondutor.Visible = False

            msFuncao = "I"

            ' DropDownList limits the official body combo to listed entries, so its Value always
            ' maps to a loaded id.
            cbOrgaoOficial.DropDownStyle = ComboBoxStyle.DropDownList

            '- Monta combos da Tela:'-------------
            Call MontaCombosTela()

            ' The template keeps its angle-bracket placeholders untouched. The box stays hidden
            ' and read-only here and again in DesabilitaCampos.
            txtTexto.ReadOnly = True
            txtTexto.Visible = False
            txtTexto.Text = "<dirpresmai> do CALMETEC/RS, com base em suas atribuições que lhe foram conferidas pela Lei" &
            "Estadual nº 10.847/96, de 20 de agosto de 1996, e de conformidade com os dispositivos legais e" &
            "regulamentares, especialmente os artigos 22, I, II e V e 269, XI, §1º e 2º da Lei 9.503/97, vem, por meio" &
            "desta, comunicá-lo que Vossa Senhoria deverá realizar <exames>." &
            "Os exames poderão ser prestados" &
            "em qualquer CFC (Centro de Formação de Condutores) do Estado do Rio Grande do Sul."

            ' Type 13 makes the penalty control require payment by default. The edit and details
            ' paths repeat the same rule for the stored type.
            If oTppED.codTpProcPenl = 13 Then    '2. EXAMES [MED PSIC COMPLETO]
                ucpPenaAdm.DefaultExigePagto = True
            End If

        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Edit mode: the order matters. mbAbriuTela is cleared first, the combos are filled before any
    ''' Value is assigned so the assignments find matching items, and the stored record is cloned as
    ''' the comparison baseline before any field is copied.
    ''' </summary>
    Public Sub New(ByVal condutorED As GpnCondutorWS.condutorGpnED, ByVal oPpmED As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
        InitializeComponent()

        Try
            mbAbriuTela = False
            Call MontaCombosTela()
            msFuncao = "A"
            ' The clone gives moProcessoManual its own copy, so later edits to the controls never
            ' touch the caller's object.
            Call CFunGen.ClonarObjeto(moProcessoManual, oPpmED)
            cbOrgaoOficial.DropDownStyle = ComboBoxStyle.DropDownList
            moCondutorED = condutorED
            moTipoProcessoPenalidade = New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            ' The process type comes from the record's nested process, not from a separate lookup.
            ' RecuperarProcessoManual then sends that type's code and retention flag.
            Call CFunGen.ClonarObjeto(moTipoProcessoPenalidade, oPpmED.processoPenalidadeED.tipoProcessoPenalidadeED) 'alteração 17/11/2015 -> foi alterado para trazer o Tipo de Penalidade da Medida legada.
            ucpPenaAdm.Refresh(oPpmED.penaCnhResultante, "")
            txtObs.Text = oPpmED.observacao

            ' Each load step below is guarded by null or Specified checks. An absent optional
            ' value leaves the control at the state left by MontaCombosTela.
            prNotificaCondutor.Text = ConverteSN(oPpmED.indNotificaCondutor)

            ' The protocol is padded on the left with spaces to MaxLength, the same layout the
            ' Leave handlers produce. For example, with MaxLength 13, "12345" becomes 8 spaces
            ' plus "12345". RecuperarProcessoManual strips the spaces back out.
            If oPpmED.documentoExternoED IsNot Nothing Then txtNumeroProtocolo.Text = CStr(oPpmED.documentoExternoED.nroProtocolo).PadLeft(txtNumeroProtocolo.MaxLength)

            ' For a numeric field, comparing with Nothing means comparing with 0. The record's own
            ' code wins when non-zero, otherwise the nested process code is used. Codes 12 and 13
            ' hide the notify-driver field.
            If oPpmED.codTpProcPenl <> Nothing Then
                If oPpmED.codTpProcPenl = 12 Or oPpmED.codTpProcPenl = 13 Then
                    prNotificaCondutor.Visible = False
                End If
            ElseIf oPpmED.processoPenalidadeED IsNot Nothing Then
                If oPpmED.processoPenalidadeED.codTpProcPenl = 12 Or oPpmED.processoPenalidadeED.codTpProcPenl = 13 Then
                    prNotificaCondutor.Visible = False
                End If
            End If

            ' Type 13 turns the penalty group into a "Medida" group whose type list holds one
            ' fixed entry, selected at index 0.
            If oPpmED.processoPenalidadeED.codTpProcPenl = 13 Then
                Me.grpPena.Text = "Medida"
                Me.ucpPenaAdm.prTipoPena.LabelText = "Medida:"
                Me.ucpPenaAdm.prTipoPena.Clear()
                Me.ucpPenaAdm.prTipoPena.AddItem("Exames|2", -1)
                Me.ucpPenaAdm.prTipoPena.SelectedIndex = 0

                ' Only "S" checks the box. "N", any other text, or Nothing leaves it unchecked,
                ' matching the "S"/"N" that RecuperarProcessoManual writes back.
                If oPpmED.indRecolhimento IsNot Nothing Then
                    If oPpmED.indRecolhimento = "S" Then
                        ckRecolhimento.Checked = True
                    Else
                        ckRecolhimento.Checked = False
                    End If
                Else
                    ckRecolhimento.Checked = False
                End If
                If oPpmED.indJuntaMedica IsNot Nothing Then
                    If oPpmED.indJuntaMedica = "S" Then
                        ckJuntaMedica.Checked = True
                    Else
                        ckJuntaMedica.Checked = False
                    End If
                Else
                    ckJuntaMedica.Checked = False
                End If

                If oPpmED.documentoExternoED IsNot Nothing Then
                    If oPpmED.documentoExternoED.nroDoc IsNot Nothing Then
                        txtNroDocumento.Text = oPpmED.documentoExternoED.nroDoc.ToString
                    Else
                        txtNroDocumento.Text = String.Empty
                    End If
                Else
                    txtNroDocumento.Text = String.Empty
                End If

                ' A stored origin is selected and locked, so in edit mode the origin can be seen
                ' but not changed.
                If oPpmED.nroIntOrigemMedAdm > 0 Then
                    cbOrigem.Value = oPpmED.nroIntOrigemMedAdm
                    cbOrigem.Enabled = False
                End If

                ' The benefit group appears only for origin 4, the same value
                ' cbOrigem_SelectedIndexChanged uses to show it.
                grpBeneficioPrev.Visible = (oPpmED.nroIntOrigemMedAdm = 4)

                'altera Tipo de órgão oficial.
                If oPpmED.documentoExternoED IsNot Nothing Then
                    If oPpmED.documentoExternoED.varaED IsNot Nothing Then
                        cbTipOrgao.Value = oPpmED.documentoExternoED.varaED.nroIntTipoOrgaoOficial
                    End If
                End If

                'altera Órgão Oficial.
                If oPpmED.documentoExternoED IsNot Nothing Then
                    If oPpmED.documentoExternoED.nroIntVara > 0 Then
                        ' When the stored body is not among the entries filled by MontaCombosTela,
                        ' a synthetic entry with the stored id and description is appended. This
                        ' lets the Value assignment below still select it.
                        If cbOrgaoOficial.IndexOf(oPpmED.documentoExternoED.nroIntVara) < 0 Then
                            Dim oOrgaoOficialED As New GpnVaraWS.varaED
                            oOrgaoOficialED.nroIntVara = oPpmED.documentoExternoED.nroIntVara
                            If oPpmED.documentoExternoED.varaED IsNot Nothing Then
                                oOrgaoOficialED.descricao = oPpmED.documentoExternoED.varaED.descricao
                            End If
                            cbOrgaoOficial.AddItem(oOrgaoOficialED, -1)
                        End If
                        cbOrgaoOficial.Value = oPpmED.documentoExternoED.nroIntVara
                    End If
                End If

                'busca tipo de documento... enviado junto com o documento.
                If oPpmED.documentoExternoED IsNot Nothing Then
                    If oPpmED.documentoExternoED.nroIntTpDocExterno > 0 Then
                        cbTipoDocumento.Value = oPpmED.documentoExternoED.nroIntTpDocExterno
                    End If
                End If

            End If

            ' Dates are shown only when the service marked them Specified, since an unspecified
            ' date field still holds a default value.
            If oPpmED.dthConcessaoSpecified Then
                dtBeneficioConcessao.Text = oPpmED.dthConcessao.ToString("dd/MM/yyyy")
            End If

            If oPpmED.dthCessacaoSpecified Then
                dtBeneficioCessacao.Text = oPpmED.dthCessacao.ToString("dd/MM/yyyy")
            End If

            ' Recomputes the day count once both dates are loaded. Each date's TextChanged handler
            ' also recomputes it.
            CalculaDiferencaDias()

            If oPpmED.codGddTpBenefPrevSpecified Then cboBeneficioTipo.Value = oPpmED.codGddTpBenefPrev

            ' Only "N" checks the box. If the checkbox raises CheckedChanged here, its handler
            ' blanks the cessation date and day count just loaded.
            If oPpmED.indRequerDthCessacao = "N" Then
                ckBeneficioNaoRequer.Checked = True
            Else
                ckBeneficioNaoRequer.Checked = False
            End If

            txtTexto.ReadOnly = True
            txtTexto.Visible = False
            txtTexto.Text = "<dirpresmai> do CALMETEC/RS, com base em suas atribuições que lhe foram conferidas pela Lei" &
            "Estadual nº 10.847/96, de 20 de agosto de 1996, e de conformidade com os dispositivos legais e" &
            "regulamentares, especialmente os artigos 22, I, II e V e 269, XI, §1º e 2º da Lei 9.503/97, vem, por meio" &
            "desta, comunicá-lo que Vossa Senhoria deverá realizar <exames>." &
            "Os exames poderão ser prestados" &
            "em qualquer CFC (Centro de Formação de Condutores) do Estado do Rio Grande do Sul."

            ' Unlike the check at the top, this one guards against a missing nested process before
            ' reading its type.
            If oPpmED.processoPenalidadeED IsNot Nothing Then
                If oPpmED.processoPenalidadeED.codTpProcPenl = 13 Then    '13. EXAMES [MED PSIC COMPLETO]
                    ucpPenaAdm.DefaultExigePagto = True
                End If
            End If

            ' Reached only when every load step succeeds. After an exception the flag stays False,
            ' and the edit-mode notice and benefit check remain off.
            mbAbriuTela = True
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Details mode: fills the fields from a result object for display, then locks the inputs
    ''' through DesabilitaCampos on both the normal and the error path.
    ''' </summary>
    Public Sub New(ByVal detalhesResED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED)
        InitializeComponent()

        Try
            ' Must be set before MontaCombosDetalhes. Filling and selecting combos fires their
            ' handlers, which check this flag.
            mbDetalhes = True
            msFuncao = "D"
            Call MontaCombosDetalhes(detalhesResED)

            cbOrgaoOficial.DropDownStyle = ComboBoxStyle.DropDownList

            If detalhesResED IsNot Nothing Then

                ' A missing penalty leaves the penalty control empty instead of failing.
                If detalhesResED.penaCnhED IsNot Nothing Then ucpPenaAdm.Refresh(detalhesResED.penaCnhED, "")

                If detalhesResED.processoPenalidadeManualED IsNot Nothing Then

                    With detalhesResED.processoPenalidadeManualED
                        txtObs.Text = .observacao

                        If detalhesResED.processoPenalidadeManualED.processoPenalidadeED.codTpProcPenl = 13 Then
                            Me.grpPena.Text = "Medida"
                            Me.ucpPenaAdm.prTipoPena.LabelText = "Medida:"
                            Me.ucpPenaAdm.prTipoPena.Clear()
                            Me.ucpPenaAdm.prTipoPena.AddItem("Exames|2", -1)
                            Me.ucpPenaAdm.prTipoPena.SelectedIndex = 0
                        End If

                        ' Only process types 12, 13 and 17 show the recall, medical board,
                        ' document, origin and document-type fields.
                        If detalhesResED.processoPenalidadeManualED.processoPenalidadeED.codTpProcPenl = 12 OrElse
                            detalhesResED.processoPenalidadeManualED.processoPenalidadeED.codTpProcPenl = 13 OrElse
                            detalhesResED.processoPenalidadeManualED.processoPenalidadeED.codTpProcPenl = 17 Then

                            If detalhesResED.processoPenalidadeManualED.indRecolhimento IsNot Nothing Then
                                If detalhesResED.processoPenalidadeManualED.indRecolhimento = "S" Then
                                    ckRecolhimento.Checked = True
                                Else
                                    ckRecolhimento.Checked = False
                                End If
                            Else
                                ckRecolhimento.Checked = False
                            End If
                            If detalhesResED.processoPenalidadeManualED.indJuntaMedica IsNot Nothing Then
                                If detalhesResED.processoPenalidadeManualED.indJuntaMedica = "S" Then
                                    ckJuntaMedica.Checked = True
                                Else
                                    ckJuntaMedica.Checked = False
                                End If
                            Else
                                ckJuntaMedica.Checked = False
                            End If
                            If detalhesResED.processoPenalidadeManualED.documentoExternoED IsNot Nothing Then
                                If detalhesResED.processoPenalidadeManualED.documentoExternoED.nroDoc IsNot Nothing Then
                                    txtNroDocumento.Text = detalhesResED.processoPenalidadeManualED.documentoExternoED.nroDoc.ToString
                                Else
                                    txtNroDocumento.Text = String.Empty
                                End If
                            Else
                                txtNroDocumento.Text = String.Empty
                            End If
                            If detalhesResED.processoPenalidadeManualED IsNot Nothing Then
                                If detalhesResED.processoPenalidadeManualED.origemMedidaAdmED IsNot Nothing Then
                                    ' cbOrigem is not filled in details mode, so the stored
                                    ' origin's description is added as text and shown directly
                                    ' instead of being selected by id.
                                    cbOrigem.AddItem(detalhesResED.processoPenalidadeManualED.origemMedidaAdmED.descricao, -1)
                                    cbOrigem.Text = detalhesResED.processoPenalidadeManualED.origemMedidaAdmED.descricao
                                End If
                            End If

                            'altera Tipo de órgão oficial.
                            If detalhesResED.documentoExternoED IsNot Nothing Then
                                If detalhesResED.documentoExternoED.varaED IsNot Nothing Then
                                    cbTipOrgao.Value = detalhesResED.documentoExternoED.varaED.nroIntTipoOrgaoOficial
                                End If
                            End If

                            'busca tipo de documento... enviado junto com o documento.
                            If detalhesResED.processoPenalidadeManualED.documentoExternoED IsNot Nothing Then
                                If detalhesResED.processoPenalidadeManualED.documentoExternoED.nroIntTpDocExterno > 0 Then
                                    cbTipoDocumento.Value = detalhesResED.processoPenalidadeManualED.documentoExternoED.nroIntTpDocExterno
                                End If
                            End If
                        End If

                        ' For types 12 and 17 the first tab page is removed, so those details open
                        ' on the remaining tabs.
                        If detalhesResED.processoPenalidadeManualED.processoPenalidadeED.codTpProcPenl = 12 OrElse detalhesResED.processoPenalidadeManualED.processoPenalidadeED.codTpProcPenl = 17 Then
                            TabControl.TabPages.Remove(TabControl.TabPages(0))
                        End If

                        ' Benefit data is shown only when the origin is Specified and equals 4. In
                        ' that case every benefit input is made read-only. Any other case hides
                        ' and disables the whole group.
                        If .nroIntOrigemMedAdmSpecified Then

                            If .nroIntOrigemMedAdm = 4 Then

                                If .dthConcessaoSpecified Then
                                    dtBeneficioConcessao.Text = .dthConcessao.ToString("dd/MM/yyyy")
                                End If

                                If .dthCessacaoSpecified Then
                                    dtBeneficioCessacao.Text = .dthCessacao.ToString("dd/MM/yyyy")
                                End If

                                If .codGddTpBenefPrevSpecified Then cboBeneficioTipo.Value = .codGddTpBenefPrev

                                If .indRequerDthCessacao = "N" Then
                                    ckBeneficioNaoRequer.Checked = True
                                Else
                                    ckBeneficioNaoRequer.Checked = False
                                End If

                                CalculaDiferencaDias()

                                dtBeneficioConcessao.ReadOnly = True
                                dtBeneficioCessacao.ReadOnly = True
                                ckBeneficioNaoRequer.Enabled = False
                                cboBeneficioTipo.ReadOnly = True

                                grpBeneficioPrev.Visible = True
                            Else
                                grpBeneficioPrev.Enabled = False
                                grpBeneficioPrev.Visible = False
                            End If

                        Else
                            grpBeneficioPrev.Enabled = False
                            grpBeneficioPrev.Visible = False
                        End If

                        prNotificaCondutor.Text = ConverteSN(detalhesResED.processoPenalidadeManualED.indNotificaCondutor)
                    End With

                    ' The loop adds one space for each length from the current one up to 12, so a
                    ' protocol is padded to 13 characters. For example, "12345" (length 5) gets 8
                    ' spaces. Protocols of 13 or more characters are left unpadded.
                    If detalhesResED.processoPenalidadeManualED.documentoExternoED IsNot Nothing Then
                        With detalhesResED.processoPenalidadeManualED.documentoExternoED
                            Dim valor As String = ""
                            If .nroProtocolo.ToString.Length < 13 Then
                                For i As Integer = .nroProtocolo.ToString.Length To 12
                                    valor += " "
                                Next
                            End If
                            txtNumeroProtocolo.Text = String.Concat(valor, .nroProtocolo)
                        End With
                    End If

                    ' Here the check uses the manual record's own code, not the nested process
                    ' code used above.
                    If detalhesResED.processoPenalidadeManualED.codTpProcPenl = 12 Or detalhesResED.processoPenalidadeManualED.codTpProcPenl = 13 Then
                        prNotificaCondutor.Visible = False
                    End If
                End If
            End If
            'Chamada do método abaixo, referente à alteração de 13/07/2016.
            DesabilitaCampos()
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
            ' Locks the inputs even when loading failed part-way, so the details view never
            ' becomes editable.
            DesabilitaCampos()
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the constructor in every mode. Errors from RecuperarPenaPadrao arrive wrapped and
    ''' are reported here instead of propagating.
    ''' </summary>
    Private Sub frmAdministrativa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call RecuperarPenaPadrao()
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Details-mode combo setup. The official body is fetched by id, inserted at index 0 and
    ''' selected, and its contact email is shown. The document-type, body-type and benefit-type
    ''' combos are filled as in MontaCombosTela.
    ''' </summary>
    Private Sub MontaCombosDetalhes(ByVal oMedAdmED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED)
        Try
            Dim oVaraED As GpnVaraWS.varaED

            ' Without a document on the manual record, no lookup is made and the official body
            ' combo stays empty.
            If oMedAdmED IsNot Nothing AndAlso oMedAdmED.processoPenalidadeManualED IsNot Nothing AndAlso oMedAdmED.processoPenalidadeManualED.documentoExternoED IsNot Nothing Then
                Using Gpn As New GpnVaraWS.GpnVaraRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnVara"))

                CGpnGen.gSubSetaDadosSessao(Gpn)

                oVaraED = New GpnVaraWS.varaED
                ' The query asks for an active body with this id. When the service returns
                ' Nothing, the combo and email stay blank.
                oVaraED.indAtivo = "S"
                oVaraED.nroIntVara = oMedAdmED.processoPenalidadeManualED.documentoExternoED.nroIntVara
                oVaraED.nroIntVaraSpecified = True
                oVaraED = Gpn.consultaSimples(oVaraED)

                If oVaraED IsNot Nothing Then
                    cbOrgaoOficial.AddItem(oVaraED.descricao, 0)
                    cbOrgaoOficial.SelectedIndex = 0
                    cbEmail.Text = oVaraED.emailContato
                End If
                End Using
            End If

            CGpnGen.goMontaCombo.MontaComboTpDocExt(cbTipoDocumento, True)
            CGpnGen.goMontaCombo.MontaComboTipoOrgao(cbTipOrgao, True)
            ' ValueCol is set before the domain list is loaded, matching the order in
            ' MontaCombosTela.
            cboBeneficioTipo.ValueCol = 1
            goTrataBD.MontaComboDominio(cboBeneficioTipo, "GPNTIPOBENEFPREV", False, True)
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills every combo used by the new and edit modes, including cbOrigem, which the details path
    ''' never fills. cbOrgaoOficial starts with body type 0 and no email combo.
    ''' </summary>
    Private Sub MontaCombosTela()
        Try
            CGpnGen.goMontaCombo.MontaComboVara(cbOrgaoOficial, True, 0, Nothing, "")
            CGpnGen.goMontaCombo.MontaComboTpDocExt(cbTipoDocumento, True)
            CGpnGen.goMontaCombo.MontaComboOrigem(cbOrigem, True, True, False)
            CGpnGen.goMontaCombo.MontaComboTipoOrgao(cbTipOrgao, True)
            cboBeneficioTipo.ValueCol = 1
            goTrataBD.MontaComboDominio(cboBeneficioTipo, "GPNTIPOBENEFPREV", False, True)
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the day count with DateDiff in days from concession to cessation. For example, the 1st
    ''' to the 31st of the same month gives 30. It stays blank when the "not required" box is
    ''' checked or either date is empty or invalid. A reversed pair shows a negative count, which
    ''' validaDataBeneficio rejects on save.
    ''' </summary>
    Private Sub CalculaDiferencaDias()
        Try
            If Not ckBeneficioNaoRequer.Checked AndAlso dtBeneficioConcessao.Text <> String.Empty AndAlso dtBeneficioConcessao.IsValid AndAlso dtBeneficioCessacao.Text <> String.Empty AndAlso dtBeneficioCessacao.IsValid Then
                txtBeneficioDias.Text = CStr(DateDiff("d", CDate(dtBeneficioConcessao.TextMask), CDate(dtBeneficioCessacao.TextMask)))
            Else
                txtBeneficioDias.Text = String.Empty
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the given combo with the active administrative measure origins, sorted by description
    ''' ascending, optionally with a blank first entry. It binds display to descricao and value to
    ''' nroIntOrigemMedAdm. A null or empty result throws, and the message reaches the caller
    ''' wrapped.
    ''' </summary>
    Public Sub MontaComboTipoBeneficio(ByRef oCombo As JalsaRia.prCombo, ByVal b1aLinhaEmBranco As Boolean)
        Try
            oCombo.Clear()

            Using gpn As New GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidadeManual"))

            CGpnGen.gSubSetaDadosSessao(gpn)

            Dim oPropriedades As New GpnProcessoPenalidadeManualWS.propriedadesLista

            ' The ordering array holds exactly one sort rule.
            oPropriedades.ordenacao = New GpnProcessoPenalidadeManualWS.ordem(0) {}
            oPropriedades.ordenacao(0) = New GpnProcessoPenalidadeManualWS.ordem
            oPropriedades.ordenacao(0).propriedade = "descricao"
            oPropriedades.ordenacao(0).crescente = True

            Dim oOrigemMedidaAdmED As New GpnProcessoPenalidadeManualWS.origemMedidaAdmED
            oOrigemMedidaAdmED.indAtivo = "S"
            Dim arrORGMEDADM As GpnProcessoPenalidadeManualWS.origemMedidaAdmED() = gpn.listaOrigemMedidaAdm(oOrigemMedidaAdmED, oPropriedades)

            If arrORGMEDADM IsNot Nothing Then
                If arrORGMEDADM.Length > 0 Then
                    Dim lstARMA As New List(Of GpnProcessoPenalidadeManualWS.origemMedidaAdmED)
                    lstARMA.AddRange(arrORGMEDADM)

                    If b1aLinhaEmBranco Then
                        ' The blank entry is a default-constructed record inserted before the
                        ' service results, so it becomes index 0.
                        lstARMA.Insert(0, New GpnProcessoPenalidadeManualWS.origemMedidaAdmED)
                    End If

                    oCombo.AddItem(lstARMA.ToArray)
                    oCombo.DisplayMember = "descricao"
                    oCombo.ValueMember = "nroIntOrigemMedAdm"
                Else
                    Throw New Exception("A consulta de Origens de Medidas Administrativas ativas retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de Origens de Medidas Administrativas ativas retornou nula.")
            End If
            End Using
        Catch ex As Exception
            ' Wrapping keeps the original message and sets the original exception as
            ' InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Locks the general inputs and keeps the template text hidden. The benefit fields are locked
    ''' separately by the details constructor.
    ''' </summary>
    Private Sub DesabilitaCampos()
        Try
            txtTexto.Visible = False
            txtObs.Enabled = False
            ucpPenaAdm.ReadOnly = True
            txtNumeroProtocolo.Enabled = False
            ckJuntaMedica.Enabled = False
            ckRecolhimento.Enabled = False
            cbOrigem.Enabled = False
            cbOrgaoOficial.Enabled = False
            cbTipoDocumento.Enabled = False
            txtNroDocumento.Enabled = False
            cbTipOrgao.Enabled = False
            btnOrgaoOficial.Enabled = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the process type's default penalty into the penalty control. It does nothing when
    ''' there is no type or the default id is 0, and it leaves the control unchanged when the lookup
    ''' returns Nothing.
    ''' </summary>
    Private Sub RecuperarPenaPadrao()
        Try
            If moTipoProcessoPenalidade IsNot Nothing Then
                If moTipoProcessoPenalidade.nroIntPenaCnhDefault <> Nothing Then
                    Dim oPenaCnhED As New GpnPenaCnhWS.penaCnhED
                    Using gpn As New GpnPenaCnhWS.GpnPenaCnhRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnPenaCnh"))

                    CGpnGen.gSubSetaDadosSessao(gpn)

                    oPenaCnhED.nroIntPenaCnh = moTipoProcessoPenalidade.nroIntPenaCnhDefault
                    oPenaCnhED.nroIntPenaCnhSpecified = True

                    ' The wait cursor covers only the service call. The default cursor is restored
                    ' right after it.
                    Me.Cursor = Cursors.WaitCursor
                    oPenaCnhED = gpn.consultaSimples(oPenaCnhED)
                    Me.Cursor = Cursors.Default

                    If oPenaCnhED IsNot Nothing Then
                        ucpPenaAdm.Refresh(oPenaCnhED, "")
                    End If
                    End Using
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a brand-new record from the controls, with situation code 1, driver identity from
    ''' moCondutorED and the type from moTipoProcessoPenalidade. It returns Nothing when the penalty
    ''' control yields no penalty. A failed date check throws out of here wrapped, so callers must
    ''' handle both outcomes.
    ''' </summary>
    Public Function RecuperarProcessoManual() As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual

        Try

            Dim oProcessoED As New GpnProcessoPenalidadeManualWS.processoPenalidadeED
            Dim oPPM As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED

            oProcessoED.codTpProcPenl = moTipoProcessoPenalidade.codTpProcPenl
            oProcessoED.tipoProcessoPenalidadeED = New GpnProcessoPenalidadeManualWS.tipoProcessoPenalidadeED
            ' The type is cloned into the record's own type object, so later changes to
            ' moTipoProcessoPenalidade do not reach the returned record.
            CFunGen.ClonarObjeto(oProcessoED.tipoProcessoPenalidadeED, moTipoProcessoPenalidade)
            oProcessoED.codTpProcPenlSpecified = True
            oProcessoED.codIndivKgid251 = moCondutorED.codIndiv
            oProcessoED.codIndivKgid251Specified = True
            oProcessoED.codGddSituacPenl = 1
            oProcessoED.codGddSituacPenlSpecified = True
            oProcessoED.tpCnhTpRegKgid251 = moCondutorED.tpRegistro
            oProcessoED.tpCnhTpRegKgid251Specified = True
            oProcessoED.cnhRegistroKgid251 = moCondutorED.registro
            oProcessoED.cnhRegistroKgid251Specified = True
            oProcessoED.indReterCnhEfetivo = moTipoProcessoPenalidade.indReterCnh

            Dim oPenaCnhED As GpnPenaCnhWS.penaCnhED
            ' The penalty control either finds an existing penalty matching its selection or
            ' creates one. Nothing here means no penalty could be obtained, and the whole save is
            ' abandoned.
            oPenaCnhED = ucpPenaAdm.ConsultaPenaCadastradaOuInclui(GetType(GpnPenaCnhWS.penaCnhED), GetType(GpnPenaCnhWS.examePenaCnhED), moTipoProcessoPenalidade.codTpProcPenl)

            If oPenaCnhED Is Nothing Then
                Return Nothing
            End If

            ' A new record carries the same penalty id in both the detail and main penalty fields.
            oPPM.nroIntPenaCnhDet = oPenaCnhED.nroIntPenaCnh
            oPPM.nroIntPenaCnhDetSpecified = True
            oPPM.nroIntPenaCnh = oPenaCnhED.nroIntPenaCnh
            oPPM.nroIntPenaCnhSpecified = True
            oPPM.documentoExternoED = New GpnProcessoPenalidadeManualWS.documentoExternoED
            ' Removes the padding spaces added on load and on leaving the field. It also removes
            ' any inner spaces. For example, "        12345" is sent as "12345".
            oPPM.documentoExternoED.nroProtocolo = Replace(txtNumeroProtocolo.Text, " ", "")
            oPPM.documentoExternoED.nroProtocoloSpecified = True

            If ckRecolhimento.Checked Then
                oPPM.indRecolhimento = "S"
            Else
                oPPM.indRecolhimento = "N"
            End If

            If ckJuntaMedica.Checked Then
                oPPM.indJuntaMedica = "S"
            Else
                oPPM.indJuntaMedica = "N"
            End If

            If txtNroDocumento.Text.Trim() IsNot String.Empty Then
                oPPM.documentoExternoED.nroDoc = txtNroDocumento.Text.Trim()
            Else
                oPPM.documentoExternoED.nroDoc = Nothing
            End If

            ' Value 0, or any non-positive value, leaves the origin unspecified. The same rule
            ' applies to the body and document-type combos below.
            If cbOrigem.Value > 0 Then
                oPPM.nroIntOrigemMedAdm = cbOrigem.Value
                oPPM.nroIntOrigemMedAdmSpecified = True
            End If

            ' Origins 1 and 2 use generated text instead of the typed observation. The generator
            ' also writes that text into txtObs, so the screen shows what is saved.
            If cbOrigem.Value = 1 OrElse cbOrigem.Value = 2 Then
                oPPM.observacao = preencheTextoObsMedAdm()
            Else
                oPPM.observacao = txtObs.Text.Trim()
            End If


            If cbOrgaoOficial.Value > 0 Then
                oPPM.documentoExternoED.nroIntVara = cbOrgaoOficial.Value
                oPPM.documentoExternoED.nroIntVaraSpecified = True
            End If

            If cbTipoDocumento.Value > 0 Then
                oPPM.documentoExternoED.nroIntTpDocExterno = cbTipoDocumento.Value
                oPPM.documentoExternoED.nroIntTpDocExternoSpecified = True
            End If

            ' Must run before the dates are read. It throws on an invalid, future or reversed
            ' date, and that aborts the save.
            validaDataBeneficio()

            If dtBeneficioConcessao.Text <> String.Empty AndAlso dtBeneficioConcessao.IsValid Then
                oPPM.dthConcessao = dtBeneficioConcessao.TextMask
                oPPM.dthConcessaoSpecified = True
            End If

            If dtBeneficioCessacao.Text <> String.Empty AndAlso dtBeneficioCessacao.IsValid Then
                oPPM.dthCessacao = dtBeneficioCessacao.TextMask
                oPPM.dthCessacaoSpecified = True
            End If

            If ckBeneficioNaoRequer.Checked Then
                oPPM.indRequerDthCessacao = "N"
            Else
                oPPM.indRequerDthCessacao = "S"
            End If

            ' Val treats a blank or non-numeric value as 0, so an empty benefit type leaves the
            ' field unspecified.
            If Val(cboBeneficioTipo.Value) > 0 Then
                oPPM.codGddTpBenefPrev = CShort(cboBeneficioTipo.Value)
                oPPM.codGddTpBenefPrevSpecified = True
            End If

            ' The nested process is attached last, after every check that could abort the save.
            oPPM.processoPenalidadeED = oProcessoED

            Return oPPM

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' With verificaAlteracao True, starts from a clone of the load-time baseline and overwrites
    ''' only fields whose control value differs. It returns the record when any field changed and
    ''' Nothing when none did. With False it delegates to the overload that builds a new record.
    ''' </summary>
    Public Function RecuperarProcessoManual(ByVal verificaAlteracao As Boolean, Optional ByVal iCodTpProc As Integer = Nothing) As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        If verificaAlteracao Then
            Try
                Dim oProcessoED As New GpnProcessoPenalidadeManualWS.processoPenalidadeED
                Dim oPPM As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
                Dim bAlterou As Boolean = False

                ' Cloning keeps moProcessoManual untouched, so each call compares against the
                ' state at load time.
                Call CFunGen.ClonarObjeto(oPPM, moProcessoManual)

                Dim oPenaCnhED As GpnPenaCnhWS.penaCnhED
                oPenaCnhED = ucpPenaAdm.ConsultaPenaCadastradaOuInclui(GetType(GpnPenaCnhWS.penaCnhED), GetType(GpnPenaCnhWS.examePenaCnhED), moTipoProcessoPenalidade.codTpProcPenl)

                If oPenaCnhED Is Nothing Then
                    Return Nothing
                End If

                ' The stored record id is always carried over, so the returned record updates the
                ' existing one.
                oPPM.nroIntProcPenlManual = moProcessoManual.nroIntProcPenlManual
                oPPM.nroIntProcPenlManualSpecified = True

                ' A different penalty id sets both penalty fields and replaces the nested penalty
                ' objects with empty ones marked unspecified. This keeps the old penalty details
                ' from being sent with the new id.
                If oPPM.nroIntPenaCnh <> oPenaCnhED.nroIntPenaCnh Then
                    oPPM.nroIntPenaCnhDet = oPenaCnhED.nroIntPenaCnh
                    oPPM.nroIntPenaCnhDetSpecified = True
                    oPPM.nroIntPenaCnh = oPenaCnhED.nroIntPenaCnh
                    oPPM.nroIntPenaCnhSpecified = True
                    bAlterou = True
                    oPPM.penaCnhCalmetecED = New GpnProcessoPenalidadeManualWS.penaCnhED
                    oPPM.penaCnhCalmetecED.nroIntPenaCnhSpecified = False
                    oPPM.penaCnhResultante = New GpnProcessoPenalidadeManualWS.penaCnhED
                    oPPM.penaCnhResultante.nroIntPenaCnhSpecified = False

                End If

                Dim sObs As String
                If cbOrigem.Value = 1 OrElse cbOrigem.Value = 2 Then
                    sObs = preencheTextoObsMedAdm()
                Else
                    sObs = txtObs.Text.Trim()
                End If


                ' For origins 1 and 2 the regenerated text is compared, so a change to any input
                ' used by the generator counts as an edit.
                If oPPM.observacao <> sObs Then
                    oPPM.observacao = sObs
                    bAlterou = True
                End If

                ' A record loaded without a document always gets one created here, and that alone
                ' counts as a change, even with a blank protocol.
                If oPPM.documentoExternoED IsNot Nothing Then
                    If oPPM.documentoExternoED.nroProtocolo <> Replace(txtNumeroProtocolo.Text, " ", "") Then
                        oPPM.documentoExternoED.nroProtocolo = Replace(txtNumeroProtocolo.Text, " ", "")
                        oPPM.documentoExternoED.nroProtocoloSpecified = True
                        bAlterou = True
                    End If
                Else
                    oPPM.documentoExternoED = New GpnProcessoPenalidadeManualWS.documentoExternoED
                    oPPM.documentoExternoED.nroProtocolo = Replace(txtNumeroProtocolo.Text, " ", "")
                    oPPM.documentoExternoED.nroProtocoloSpecified = True
                    bAlterou = True
                End If

                ' A Nothing baseline counts as changed whichever way the box is set. For example,
                ' stored Nothing with the box unchecked becomes "N" and sets bAlterou.
                If oPPM.indRecolhimento IsNot Nothing Then
                    If oPPM.indRecolhimento = "N" And ckRecolhimento.Checked = True Then
                        oPPM.indRecolhimento = "S"
                        bAlterou = True
                    ElseIf oPPM.indRecolhimento = "S" And ckRecolhimento.Checked = False Then
                        oPPM.indRecolhimento = "N"
                        bAlterou = True
                    End If
                Else
                    If ckRecolhimento.Checked Then
                        oPPM.indRecolhimento = "S"
                        bAlterou = True
                    Else
                        oPPM.indRecolhimento = "N"
                        bAlterou = True
                    End If
                End If

                If oPPM.indJuntaMedica IsNot Nothing Then
                    If oPPM.indJuntaMedica = "N" And ckJuntaMedica.Checked = True Then
                        oPPM.indJuntaMedica = "S"
                        bAlterou = True
                    ElseIf oPPM.indJuntaMedica = "S" And ckJuntaMedica.Checked = False Then
                        oPPM.indJuntaMedica = "N"
                        bAlterou = True
                    End If
                Else
                    If ckJuntaMedica.Checked Then
                        oPPM.indJuntaMedica = "S"
                        bAlterou = True
                    Else
                        oPPM.indJuntaMedica = "N"
                        bAlterou = True
                    End If
                End If

                ' Using <> on VB strings treats Nothing as "", so a stored Nothing against an
                ' empty box is not a change. A blank box is stored as Nothing.
                If oPPM.documentoExternoED.nroDoc <> txtNroDocumento.Text.Trim() Then

                    If txtNroDocumento.Text.Trim() = String.Empty Then
                        oPPM.documentoExternoED.nroDoc = Nothing
                    Else
                        oPPM.documentoExternoED.nroDoc = txtNroDocumento.Text.Trim()
                    End If

                    bAlterou = True
                End If

                ' A combo value of 0 clears the field and marks it unspecified. Any other
                ' differing value is copied and marked Specified. The body and document-type
                ' blocks below follow the same rule.
                If oPPM.nroIntOrigemMedAdm <> cbOrigem.Value Then

                    If cbOrigem.Value = 0 Then
                        oPPM.nroIntOrigemMedAdm = Nothing
                        oPPM.nroIntOrigemMedAdmSpecified = False
                    Else
                        oPPM.nroIntOrigemMedAdm = cbOrigem.Value
                        oPPM.nroIntOrigemMedAdmSpecified = True
                    End If

                    bAlterou = True
                End If

                If oPPM.documentoExternoED.nroIntVara <> cbOrgaoOficial.Value Then

                    If cbOrgaoOficial.Value = 0 Then
                        oPPM.documentoExternoED.nroIntVara = Nothing
                        oPPM.documentoExternoED.nroIntVaraSpecified = False
                    Else
                        oPPM.documentoExternoED.nroIntVara = cbOrgaoOficial.Value
                        oPPM.documentoExternoED.nroIntVaraSpecified = True
                    End If

                    bAlterou = True
                End If

                If oPPM.documentoExternoED.nroIntTpDocExterno <> cbTipoDocumento.Value Then

                    If cbTipoDocumento.Value = 0 Then

                        oPPM.documentoExternoED.nroIntTpDocExterno = Nothing

                        oPPM.documentoExternoED.nroIntTpDocExternoSpecified = False
                    Else

                        oPPM.documentoExternoED.nroIntTpDocExterno = cbTipoDocumento.Value

                        oPPM.documentoExternoED.nroIntTpDocExternoSpecified = True

                    End If

                    bAlterou = True

                End If

                ' Validation runs before any date is compared, so an invalid date aborts with an
                ' exception instead of being treated as cleared.
                validaDataBeneficio()

                ' A change in presence counts as an edit. For example, a stored concession date
                ' with the box now cleared sets bAlterou and the date becomes unspecified.
                Dim bInformadoConcessao As Boolean = (dtBeneficioConcessao.Text <> String.Empty AndAlso dtBeneficioConcessao.IsValid)

                If bInformadoConcessao <> oPPM.dthConcessaoSpecified Then bAlterou = True

                If bInformadoConcessao Then

                    ' When both sides have a date, only a different value counts as a change. The
                    ' date is copied either way.
                    If oPPM.dthConcessaoSpecified Then
                        If oPPM.dthConcessao <> dtBeneficioConcessao.TextMask Then
                            bAlterou = True
                        End If
                    End If

                    oPPM.dthConcessao = dtBeneficioConcessao.TextMask
                    oPPM.dthConcessaoSpecified = True
                Else
                    oPPM.dthConcessao = Nothing
                    oPPM.dthConcessaoSpecified = False
                End If


                Dim bInformadoCessação As Boolean = (dtBeneficioCessacao.Text <> String.Empty AndAlso dtBeneficioCessacao.IsValid)

                If bInformadoCessação <> oPPM.dthCessacaoSpecified Then bAlterou = True

                If bInformadoCessação Then

                    If oPPM.dthCessacaoSpecified Then
                        If oPPM.dthCessacao <> dtBeneficioCessacao.TextMask Then
                            bAlterou = True
                        End If
                    End If

                    oPPM.dthCessacao = dtBeneficioCessacao.TextMask
                    oPPM.dthCessacaoSpecified = True
                Else
                    oPPM.dthCessacao = Nothing
                    oPPM.dthCessacaoSpecified = False
                End If

                ' "S" with the box checked, or any other stored value with it unchecked, flips the
                ' flag. A Nothing baseline is always filled in and counted as a change.
                If oPPM.indRequerDthCessacao IsNot Nothing Then
                    If oPPM.indRequerDthCessacao = "S" Then
                        If ckBeneficioNaoRequer.Checked Then
                            oPPM.indRequerDthCessacao = "N"
                            bAlterou = True
                        End If
                    Else
                        If ckBeneficioNaoRequer.Checked = False Then
                            oPPM.indRequerDthCessacao = "S"
                            bAlterou = True
                        End If
                    End If
                Else
                    oPPM.indRequerDthCessacao = IIf(ckBeneficioNaoRequer.Checked, "N", "S")
                    bAlterou = True
                End If

                ' Val maps an empty combo value to 0. A stored type with the combo cleared becomes
                ' unspecified, and an unset type gains a value only when the combo holds a
                ' positive one.
                If oPPM.codGddTpBenefPrevSpecified Then
                    If Val(cboBeneficioTipo.Value) <> oPPM.codGddTpBenefPrev Then
                        If Val(cboBeneficioTipo.Value) = 0 Then
                            oPPM.codGddTpBenefPrev = Nothing
                            oPPM.codGddTpBenefPrevSpecified = False
                        Else
                            oPPM.codGddTpBenefPrev = CShort(Val(cboBeneficioTipo.Value))
                            oPPM.codGddTpBenefPrevSpecified = True
                        End If

                        bAlterou = True
                    End If
                Else
                    If Val(cboBeneficioTipo.Value) > 0 Then
                        oPPM.codGddTpBenefPrev = CShort(cboBeneficioTipo.Value)
                        oPPM.codGddTpBenefPrevSpecified = True
                        bAlterou = True
                    End If
                End If

                If bAlterou Then
                    Return oPPM
                Else
                    Return Nothing
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        Else
            Return Me.RecuperarProcessoManual()
        End If
    End Function

    ''' <summary>
    ''' Empty dates pass. A non-empty concession date must be valid and not later than today. A
    ''' non-empty cessation date must be valid. When both are present, cessation may equal
    ''' concession (0 days) but may not be earlier.
    ''' </summary>
    Private Sub validaDataBeneficio()

        If dtBeneficioConcessao.Text <> String.Empty Then
            If Not dtBeneficioConcessao.IsValid Then
                Throw New Exception("Data de Concessão do Benefício Inválida.")
            ElseIf CDate(dtBeneficioConcessao.TextMask) > Today Then
                Throw New Exception("Data de Concessão não pode ser maior que a Data Atual.")
            End If
        End If

        If dtBeneficioCessacao.Text <> String.Empty Then
            If Not dtBeneficioCessacao.IsValid Then
                Throw New Exception("Data de Cessação do Benefício Inválida.")
            End If
        End If

        If dtBeneficioConcessao.Text <> String.Empty AndAlso dtBeneficioConcessao.IsValid AndAlso dtBeneficioCessacao.Text <> String.Empty AndAlso dtBeneficioCessacao.IsValid Then
            If DateDiff("d", CDate(dtBeneficioConcessao.TextMask), CDate(dtBeneficioCessacao.TextMask)) < 0 Then
                Throw New Exception("Data de Cessação do Benefício não pode ser menor que a Data de Concessão.")
            End If
        End If

    End Sub

    Private Sub ucpPenaAdm_SizeChanged(sender As Object, e As System.EventArgs)
        Try
            grpPena.Height = ucpPenaAdm.Height
            grpObservacoes.Top = (grpPena.Top + grpPena.Height)
            grpOrigemMedida.Top = (grpObservacoes.Top + grpObservacoes.Height)
            Me.Height = (grpPena.Height + grpObservacoes.Height + grpOrigemMedida.Height + 20)


        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' PadLeft to MaxLength leaves text that is already padded unchanged, so this handler and the
    ''' other Leave handler give the same result in either order.
    ''' </summary>
    Private Sub txtNumeroProtocolo_Leave(sender As Object, e As System.EventArgs) Handles txtNumeroProtocolo.Leave
        Try
            txtNumeroProtocolo.Text = txtNumeroProtocolo.Text.PadLeft(txtNumeroProtocolo.MaxLength)
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the official body registration form. When it confirms, the body list is reloaded,
    ''' filtered by the selected body type when one past index 0 is chosen. The entry is then picked
    ''' by the description left in oVaraED.
    ''' </summary>
    Private Sub btnOrgaoOficial_Click(sender As System.Object, e As System.EventArgs) Handles btnOrgaoOficial.Click
        Try
            Dim oFrmOrgaoOficial As New ZALVORO.frmOrgaoOficial
            Dim oVaraED As New GpnVaraWS.varaED

            If oFrmOrgaoOficial.CarregaForm(oVaraED, "I", 0) Then
                cbOrgaoOficial.Clear()
                ' Only the filtered reload passes cbEmail, so the email combo is filled just when
                ' a body type is selected.
                If cbTipOrgao.SelectedIndex > 0 Then
                    CGpnGen.goMontaCombo.MontaComboVara(cbOrgaoOficial, True, cbTipOrgao.Value, cbEmail, goGeral.MTM.setor)
                Else
                    CGpnGen.goMontaCombo.MontaComboVara(cbOrgaoOficial, True, Nothing, Nothing, goGeral.MTM.setor)
                End If
                cbOrgaoOficial.Text = oVaraED.descricao
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Outside details mode, each body type change clears and reloads the official body list. Index
    ''' 0 reloads it without a type filter.
    ''' </summary>
    Private Sub cbTipOrgao_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbTipOrgao.SelectedIndexChanged
        Try
            If mbDetalhes = False Then
                If cbTipOrgao.SelectedIndex > 0 Then
                    cbOrgaoOficial.Clear()
                    CGpnGen.goMontaCombo.MontaComboVara(cbOrgaoOficial, True, cbTipOrgao.Value, cbEmail, goGeral.MTM.setor)
                Else
                    cbOrgaoOficial.Clear()
                    CGpnGen.goMontaCombo.MontaComboVara(cbOrgaoOficial, True, Nothing, Nothing, goGeral.MTM.setor)
                End If
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    'tratamento origem
    Private Sub cbOrigem_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbOrigem.SelectedIndexChanged
        Try
            ' Origins 1 and 2 clear and lock the observation, since the saved text is generated.
            ' Origin 4 opens the benefit group and checks for an existing benefit. Any other
            ' origin hides the group.
            If mbDetalhes = False Then
                If cbOrigem.ReadOnly = False Then
                    If (cbOrigem.Value = 1) Or (cbOrigem.Value = 2) Then
                        txtObs.Text = ""
                        txtObs.ReadOnly = True
                    ElseIf cbOrigem.Value = 4 Then

                        txtObs.ReadOnly = False
                        grpBeneficioPrev.Visible = True
                        grpBeneficioPrev.Enabled = True


                        Using gpn As New GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidadeManual"))
                        CGpnGen.gSubSetaDadosSessao(gpn)

                        ' The query object carries only the driver's individual code on a new
                        ' nested process.
                        Dim oPPM As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
                        oPPM.processoPenalidadeED = New GpnProcessoPenalidadeManualWS.processoPenalidadeED
                        Dim isAux As Boolean = False
                        If moCondutorED IsNot Nothing AndAlso (msFuncao <> "A" OrElse mbAbriuTela) Then
                            oPPM.processoPenalidadeED.codIndivKgid251 = moCondutorED.codIndiv
                            oPPM.processoPenalidadeED.codIndivKgid251Specified = True
                            ' Runs only when a driver was given and no stored record is being
                            ' loaded. An active benefit only produces a warning; the origin
                            ' selection stays as chosen.
                            isAux = gpn.verificaBeneficioINSSCondutor(oPPM)
                            If isAux Then
                                goGeral.FunGen.Aviso("Atenção condutor já possui Benefício INSS ativo no GIDHAB!" +
                                                                           vbCrLf + "Não será possível incluir Medida Administrativa Benefício Previdenciário.", Nothing)
                            End If
                        End If
                        End Using


                    Else
                        grpBeneficioPrev.Visible = False
                        grpBeneficioPrev.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box blanks the cessation date and day count. Unchecking it in edit mode, after
    ''' loading finished and for a stored record in situation 1, shows an informational notice.
    ''' </summary>
    Private Sub ckBeneficioNaoRequer_CheckedChanged(sender As Object, e As System.EventArgs) Handles ckBeneficioNaoRequer.CheckedChanged
        Try
            If ckBeneficioNaoRequer.Checked Then
                dtBeneficioCessacao.Text = ""
                txtBeneficioDias.Text = ""
            ElseIf ckBeneficioNaoRequer.Checked = False And msFuncao = "A" And mbAbriuTela = True Then
                If moProcessoManual.processoPenalidadeED.codGddSituacPenl = 1 Then goGeral.FunGen.Aviso("Aviso: Esta alteração não terá influência no andamento do processo.", Nothing)
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtNumeroProtocolo_Leave_1(sender As Object, e As System.EventArgs) Handles txtNumeroProtocolo.Leave
        Try
            txtNumeroProtocolo.Text = txtNumeroProtocolo.Text.PadLeft(txtNumeroProtocolo.MaxLength)
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Choosing the benefit type whose display text exactly matches this string checks the "not
    ''' required" box. Its handler then blanks the cessation date.
    ''' </summary>
    Private Sub cboBeneficioTipo_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cboBeneficioTipo.SelectedValueChanged
        Try

            If cboBeneficioTipo.Text <> String.Empty Or cboBeneficioTipo.Text <> "" Then

                If cboBeneficioTipo.Text = "Aposentadoria por Invalidez" Then
                    ckBeneficioNaoRequer.Checked = True
                End If

            End If

        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The email combo follows the official body by taking the same key value. This is skipped in
    ''' details mode.
    ''' </summary>
    Private Sub cbOrgaoOficial_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbOrgaoOficial.SelectedIndexChanged
        Try
            If mbDetalhes = False Then
                cbEmail.Value = cbOrgaoOficial.Value

            End If

        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' In new-record mode only, moving to the second tab with origin 4 replaces the observation
    ''' with generated text built from the current benefit type and body type texts. Any typed
    ''' observation is overwritten on each visit.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            If msFuncao = "I" Then
                If TabControl.SelectedIndex = 1 Then
                    If cbOrigem.Value = 4 Then
                        Me.txtObs.Text = "Inclusão de Medida Administrativa de recolhimento de CNH e realização de novo Exame Médico a partir de comunicação de benefício previdenciário de " + Me.cboBeneficioTipo.Text + " concedido por " + Me.cbTipOrgao.Text + ", conforme previsto na Resolução CETRAN/RS nº 93/2014. O novo exame médico deve ser feito com perito diferente do anterior."

                    End If
                End If
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the observation for origins 1 and 2 from the recall box, the medical and
    ''' psychological exam boxes, and either the protocol (origin 1) or the document type, number
    ''' and body (origin 2). It also writes the text into txtObs. Other origins return "" and leave
    ''' txtObs alone, and an error returns "" after being reported.
    ''' </summary>
    Private Function preencheTextoObsMedAdm() As String
        Try
            Dim texto As String = ""
            If cbOrigem.Value = 1 Or cbOrigem.Value = 2 Then
                texto = "Inclusão de Medida Administrativa de "
                If ckRecolhimento.Checked Then
                    texto += "recolhimento de CNH e "
                End If

                texto += "realização de "
                ' Both exams selected produces the combined wording. Exactly one produces the
                ' matching singular wording. Neither produces no exam phrase, so the sentence goes
                ' straight to its source.
                If ucpPenaAdm.chkExMedico.Checked AndAlso ucpPenaAdm.chkExPsico.Checked Then
                    texto += "novo Exame Médico/Avaliação Psicológica "
                ElseIf ucpPenaAdm.chkExMedico.Checked Then
                    texto += "novo Exame Médico "
                ElseIf ucpPenaAdm.chkExPsico.Checked Then
                    texto += "nova Avaliação Psicológica "
                End If

                If cbOrigem.Value = 1 Then
                    ' TextMask is trimmed so the left padding of the protocol field does not enter
                    ' the sentence.
                    texto += "a partir de documentação protocolada nesta Autarquia sob o SPD nº " + txtNumeroProtocolo.TextMask.Trim() + " conforme previsto na Portaria nº 492/2012 CALMETEC/RS. "
                ElseIf cbOrigem.Value = 2 Then
                    texto = texto + "a partir do " + cbTipoDocumento.Text + " nº " + txtNroDocumento.Text + ", oriundo do(a) " + cbOrgaoOficial.Text + ", conforme Portaria nº 492/2012 CALMETEC/RS. "
                End If

                If ucpPenaAdm.chkExMedico.Checked AndAlso ucpPenaAdm.chkExPsico.Checked Then
                    texto += "O novo Exame Médico/Avaliação Psicológica deve ser feito com perito diferente do anterior."
                ElseIf ucpPenaAdm.chkExMedico.Checked Then
                    texto += "O novo Exame Médico deve ser feito com perito diferente do anterior."
                ElseIf ucpPenaAdm.chkExPsico.Checked Then
                    texto += "A nova Avaliação Psicológica deve ser feita com perito diferente do anterior."
                End If

                txtObs.Text = texto
            End If

            Return texto
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Each date edit recomputes the day count, so it always reflects the two current date texts.
    ''' </summary>
    Private Sub dtBeneficioCessacao_TextChanged(sender As Object, e As System.EventArgs) Handles dtBeneficioCessacao.TextChanged
        CalculaDiferencaDias()
    End Sub

    Private Sub dtBeneficioConcessao_TextChanged(sender As Object, e As System.EventArgs) Handles dtBeneficioConcessao.TextChanged
        CalculaDiferencaDias()
    End Sub
End Class
