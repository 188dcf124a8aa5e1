' A user control for entering, editing or viewing a manual penalty process. The process is tied to
' an external document (type, court, number, date, process and protocol numbers, origin) and to a
' judicial penalty shown in the child control ucpPenaJudicial. Each of three constructors sets up
' one case: a new entry for a driver and process-penalty type, which also loads that type's
' default penalty from the GpnPenaCnh service; editing an existing record, which is kept in
' moProcessoPenalidade; or a read-only view of detail results. Callers get the result through the
' ICadastroProcessoManual overloads of RecuperarProcessoManual, which check the fields with Valida
' first. One overload builds a new record from the form. The other compares the form against the
' stored record and returns Nothing when nothing changed.
Imports JalsaRia
Imports ZALVORO

Public Class ucCassacaoManual
    Implements ICadastroProcessoManual

    ''' <summary>
    ''' Baseline record, filled only by the edit constructor. RecuperarProcessoManual(True) copies
    ''' it and compares the form against that copy to detect changes.
    ''' </summary>
    Private moProcessoPenalidade As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
    ''' <summary>
    ''' Driver whose codIndiv, tpRegistro and registro go into the built record. Its categoria also
    ''' picks the wheel class sent to the default-penalty lookup.
    ''' </summary>
    Private moCondutorED As GpnCondutorWS.condutorGpnED
    ''' <summary>
    ''' Process-penalty type. Its nroIntPenaCnhDefault triggers RecuperarPenaPadrao, and its
    ''' codTpProcPenl and indReterCnh are written into the built record.
    ''' </summary>
    Private moTipoProcessoPenalidade As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
    ''' <summary>
    ''' Mode letter stored by each constructor: "I" by the type-based one, "A" by the edit one, "D"
    ''' by the detail one.
    ''' </summary>
    Private sFuncao As String

    ''' <summary>
    ''' Constructor for a new entry. It needs the driver and the process-penalty type so that a
    ''' default penalty can be looked up before the form is shown.
    ''' </summary>
    Public Sub New(ByVal condutorED As GpnCondutorWS.condutorGpnED, ByVal oTppED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
        MyBase.New()

        Try

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Both fields must be set before RecuperarPenaPadrao runs, because it reads the type
            ' and, through RecuperarQtdRodasCondutor, the driver's category.
            sFuncao = "I"
            moCondutorED = condutorED
            moTipoProcessoPenalidade = oTppED

            'Popula o combo Tipo de Documento Externo
            CGpnGen.goMontaCombo.MontaComboTpDocExt(prTipoDocumento, True)

            'Popula o combo de Vara Judicial
            CGpnGen.goMontaCombo.MontaComboVara(prVaraJudicial, True, 1, Nothing, "")

            ' Fills ucpPenaJudicial with the type's default penalty, if there is one. The child's
            ' locks are applied after this so the loaded penalty's type and exam settings cannot
            ' be changed.
            RecuperarPenaPadrao()

            AjustaEdicaoControles()
        Catch ex As Exception
            ' Rethrows with the same message and keeps the original exception as InnerException,
            ' so the caller sees the first failure.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Constructor for editing an existing manual process. The form fields are filled from oPpmED,
    ''' and oPpmED is also kept as the baseline for change detection.
    ''' </summary>
    Public Sub New(ByVal condutorED As GpnCondutorWS.condutorGpnED, ByVal oPpmED As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
        MyBase.New()

        Try

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            sFuncao = "A"

            ' moProcessoPenalidade is filled from oPpmED here. RecuperarProcessoManual(True) later
            ' starts from this object and only overwrites the fields the user changed.
            CFunGen.ClonarObjeto(moProcessoPenalidade, oPpmED)

            prNotificaCondutor.Text = ConverteSN(oPpmED.indNotificaCondutor)
            moCondutorED = condutorED

            ' The record's own process-penalty type is placed in a fresh object of the
            ' type-service class. RecuperarProcessoManual() can then read codTpProcPenl and
            ' indReterCnh in edit mode, as it does in the new-entry case.
            moTipoProcessoPenalidade = New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            CFunGen.ClonarObjeto(moTipoProcessoPenalidade, oPpmED.processoPenalidadeED.tipoProcessoPenalidadeED)


            'pena judicial
            ucpPenaJudicial.Refresh(oPpmED.penaCnhResultante, "")
            ' In edit mode the penalty shown is penaCnhResultante, not the type's default.
            ' RecuperarPenaPadrao is not called here.
            ucpPenaJudicial.Visible = True

            'Popula o combo Tipo de Documento Externo
            CGpnGen.goMontaCombo.MontaComboTpDocExt(prTipoDocumento, True)

            'Popula o combo de Vara Judicial
            CGpnGen.goMontaCombo.MontaComboVara(prVaraJudicial, True, 1, Nothing, "")

            'documento externo
            If oPpmED.documentoExternoED IsNot Nothing Then
                'tipo de documento
                If prTipoDocumento.IndexOf(oPpmED.documentoExternoED.nroIntTpDocExterno) < 0 Then
                    ' The saved document type may be absent from the combo list. It is appended
                    ' first so that the IndexOf on the next line can find it and select it.
                    prTipoDocumento.AddItem(oPpmED.documentoExternoED.tipoDocumentoExternoED, -1)
                End If
                prTipoDocumento.SelectedIndex = prTipoDocumento.IndexOf(oPpmED.documentoExternoED.nroIntTpDocExterno)

                txtNumeroDocumento.Text = oPpmED.documentoExternoED.nroDoc
                txtDataDocumento.Text = oPpmED.documentoExternoED.dthDoc.ToString("dd/MM/yyyy")
                txtNumeroProcesso.Text = oPpmED.documentoExternoED.nroProcesso
                If oPpmED.documentoExternoED.nroProtocoloSpecified Then
                    ' The protocol is shown right-aligned in 13 characters, the same width the
                    ' Leave handler uses. For example, 12345 becomes eight spaces followed by
                    ' "12345".
                    txtNumeroProtocolo.Text = oPpmED.documentoExternoED.nroProtocolo.ToString.PadLeft(13, " "c)
                End If

                'vara judicial
                If oPpmED.documentoExternoED.varaED IsNot Nothing Then
                    ' Same approach as for the document type: a court missing from the loaded list
                    ' is appended before it is selected by nroIntVara.
                    If prVaraJudicial.IndexOf(oPpmED.documentoExternoED.varaED.nroIntVara) < 0 Then
                        prVaraJudicial.AddItem(oPpmED.documentoExternoED.varaED, -1)
                    End If
                    prVaraJudicial.SelectedIndex = prVaraJudicial.IndexOf(oPpmED.documentoExternoED.varaED.nroIntVara)
                End If

                ' The origin box is shown only when the document has an origin description.
                ' Otherwise it keeps its designer visibility.
                If Not String.IsNullOrEmpty(oPpmED.documentoExternoED.descricaoOrigem) Then
                    Me.txtOrigem.Visible = True
                    Me.txtOrigem.Text = oPpmED.documentoExternoED.descricaoOrigem
                End If
            End If

            AjustaEdicaoControles()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only view built from detail results. Only descriptions are shown, and every input is
    ''' disabled at the end.
    ''' </summary>
    Public Sub New(ByVal detalhesResED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        sFuncao = "D"

        Try
            If detalhesResED IsNot Nothing Then
                'pena judicial 
                If detalhesResED.penaCnhJudicialED IsNot Nothing Then
                    ' Each part of detalhesResED is optional, and its field stays blank when that
                    ' part is Nothing.
                    ucpPenaJudicial.Refresh(detalhesResED.penaCnhJudicialED, "")
                End If

                If detalhesResED.documentoExternoED IsNot Nothing Then
                    With detalhesResED.documentoExternoED
                        'tipo de documento
                        If Not .tipoDocumentoExternoED Is Nothing Then
                            ' Here the combos receive plain description strings, not ED objects,
                            ' and are not filled by MontaCombo. The added text is selected with
                            ' index 0.
                            prTipoDocumento.AddItem(.tipoDocumentoExternoED.descricao, -1)
                            prTipoDocumento.SelectedIndex = 0
                        End If

                        'vara judicial
                        If Not .varaED Is Nothing Then
                            prVaraJudicial.AddItem(.varaED.descricao, -1)
                            prVaraJudicial.SelectedIndex = 0
                        End If

                        txtDataDocumento.Text = .dthDoc.ToString("dd/MM/yyyy")
                        txtNumeroDocumento.Text = .nroDoc
                        ' nroProcesso is converted with ToString here, while the edit constructor
                        ' assigns it directly.
                        txtNumeroProcesso.Text = .nroProcesso.ToString()
                        If .nroProtocoloSpecified Then
                            txtNumeroProtocolo.Text = .nroProtocolo.ToString.PadLeft(13, " "c)
                        End If

                        If Not String.IsNullOrEmpty(.descricaoOrigem) Then
                            Me.txtOrigem.Visible = True
                            Me.txtOrigem.ReadOnly = True
                            Me.txtOrigem.Text = .descricaoOrigem
                        End If
                    End With
                End If

                If detalhesResED.processoPenalidadeManualED IsNot Nothing Then
                    prNotificaCondutor.Text = ConverteSN(detalhesResED.processoPenalidadeManualED.indNotificaCondutor)
                End If
            End If

            ' Disables every input. txtOrigem is made ReadOnly above instead, so its text can
            ' still be selected.
            prTipoDocumento.Enabled = False
            prVaraJudicial.Enabled = False
            txtDataDocumento.Enabled = False
            txtNumeroDocumento.Enabled = False
            txtNumeroProcesso.Enabled = False
            txtNumeroProtocolo.Enabled = False
            btnNovoTipoDoc.Enabled = False
            btnNovoVaraJud.Enabled = False

            ucpPenaJudicial.Enabled = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmTipoDocExterno to create a document type. If CarregaForm returns a type, it is
    ''' appended to the combo and selected by its nroIntTpDocExterno.
    ''' </summary>
    Private Sub btnNovoTipoDoc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovoTipoDoc.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim oForm As frmTipoDocExterno
            Dim oED As GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
            oForm = New frmTipoDocExterno
            oED = oForm.CarregaForm(Nothing)

            If oED IsNot Nothing Then
                prTipoDocumento.AddItem(oED, -1)
                prTipoDocumento.SelectedIndex = prTipoDocumento.IndexOf(oED.nroIntTpDocExterno)
            End If

            ' The cursor is restored on both the normal and the error path, because the handler
            ' sets WaitCursor first.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' In an event handler the error is passed to TrataErro instead of being rethrown, so a
            ' failure does not propagate out of the click event.
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmOrgaoOficial in mode "I" with category 1, passing an empty varaED for the form to
    ''' fill. A True result means oED holds the new court, which is then appended and selected.
    ''' </summary>
    Private Sub btnNovoVaraJud_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovoVaraJud.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim oForm As frmOrgaoOficial
            Dim oED As GpnVaraWS.varaED
            oForm = New frmOrgaoOficial()
            oED = New GpnVaraWS.varaED

            If oForm.CarregaForm(oED, "I", 1) Then
                prVaraJudicial.AddItem(oED, -1)
                prVaraJudicial.SelectedIndex = prVaraJudicial.IndexOf(oED.nroIntVara)
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Pads the protocol on the left to 13 characters. For example, "987" becomes ten spaces
    ''' followed by "987". Text of 13 or more characters is left unchanged. Valida and both builders
    ''' trim or remove these spaces before reading the number.
    ''' </summary>
    Private Sub txtNumeroProtocolo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumeroProtocolo.Leave
        Try
            txtNumeroProtocolo.Text = txtNumeroProtocolo.Text.PadLeft(13, " "c)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a penalty with frmPesquisarPenaCNH. The pick is rejected if any exam has
    ''' codEtapaKgid602 equal to 31, or has tpExigePagto specified with a value other than 1. An
    ''' accepted penalty passes through ValidarPenaRodas and is shown in ucpPenaJudicial.
    ''' </summary>
    Private Sub btnAssociarPenaJudicial_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.Cursor = Cursors.WaitCursor

            ' A driver is required, because ValidarPenaRodas receives moCondutorED.
            If moCondutorED Is Nothing Then
                Me.Cursor = Cursors.Default
                goGeral.FunGen.Aviso("Condutor deve ser informado.", Nothing)
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            Dim frmPesquisa As frmPesquisarPenaCNH = New frmPesquisarPenaCNH
            Dim oPCNH As GpnPenaCnhWS.penaCnhED = frmPesquisa.SelecionarPena(0)
            If oPCNH IsNot Nothing Then
                If Not oPCNH.examePenaCnhLista Is Nothing Then
                    Dim moExamePenaCnhED As GpnPenaCnhWS.examePenaCnhED
                    For Each moExamePenaCnhED In oPCNH.examePenaCnhLista
                        ' The first exam that breaks a rule shows its warning and ends the
                        ' handler. The penalty is then not shown at all.
                        If moExamePenaCnhED.codEtapaKgid602 = 31 Then
                            Me.Cursor = Cursors.Default
                            goGeral.FunGen.Aviso("Para Determinação Judicial e Determinação Judicial Condenação, quando Aula Reciclagem - o tipo deve ser Reciclagem", Nothing)
                            Exit Sub
                        End If
                        Me.Cursor = Cursors.WaitCursor
                        ' tpExigePagto is checked only when the service marked it as specified. An
                        ' exam without the flag passes this test.
                        If moExamePenaCnhED.tpExigePagtoSpecified = True Then
                            If moExamePenaCnhED.tpExigePagto <> 1 Then
                                Me.Cursor = Cursors.Default
                                goGeral.FunGen.Aviso("Para Determinação Judicial e Determinação Judicial - Condenação o exame deve possuir indicador de pagamento - pago. Associar Pena.", Nothing)
                                Exit Sub
                            End If
                        End If
                        Me.Cursor = Cursors.WaitCursor
                    Next
                End If
                ValidarPenaRodas(oPCNH, moCondutorED, False)
                ucpPenaJudicial.Refresh(oPCNH, "")
                ucpPenaJudicial.Visible = True
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows and enables both "new" buttons together, or hides and disables them together.
    ''' </summary>
    Public Sub CarregaBotoesNovo(ByVal pHabilitado As Boolean)
        Try
            btnNovoTipoDoc.Enabled = pHabilitado
            btnNovoTipoDoc.Visible = pHabilitado
            btnNovoVaraJud.Enabled = pHabilitado
            btnNovoVaraJud.Visible = pHabilitado
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Locks the penalty type, the exam/lesson group and the indeterminate option inside
    ''' ucpPenaJudicial. The durations stay editable, and Valida and the change check read them.
    ''' </summary>
    Private Sub AjustaEdicaoControles()
        Dim frm As ucPenaCNH = ucpPenaJudicial

        frm.prTipoPena.Enabled = False
        frm.gbxExameAula.Enabled = False
        frm.optIndeterminado.Enabled = False
    End Sub

    ''' <summary>
    ''' Asks the GpnPenaCnh service for the default penalty of moTipoProcessoPenalidade and shows it
    ''' in ucpPenaJudicial. Nothing is done when the type is Nothing or nroIntPenaCnhDefault is 0.
    ''' </summary>
    Private Sub RecuperarPenaPadrao()
        Dim oPenaCnhED As GpnPenaCnhWS.penaCnhED
        Dim oTipoProcessoPenalidadeED As GpnPenaCnhWS.tipoProcessoPenalidadeED
        Dim Svc As GpnPenaCnhWS.GpnPenaCnhRNImplClient
        Try
            If moTipoProcessoPenalidade Is Nothing Then Exit Sub

            If moTipoProcessoPenalidade.nroIntPenaCnhDefault <> 0 Then
                oTipoProcessoPenalidadeED = New GpnPenaCnhWS.tipoProcessoPenalidadeED
                oPenaCnhED = New GpnPenaCnhWS.penaCnhED

                ' The client is built from the shared binding and the "GpnPenaCnh" endpoint, and
                ' session data is set on it before any call.
                Svc = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnPenaCnh"))
                CGpnGen.gSubSetaDadosSessao(Svc)

                ' The service expects its own tipoProcessoPenalidadeED class, so the stored type
                ' is copied into that class before the call.
                CFunGen.ClonarObjeto(oTipoProcessoPenalidadeED, moTipoProcessoPenalidade)

                Me.Cursor = Cursors.WaitCursor
                ' The second argument is the driver's wheel class from RecuperarQtdRodasCondutor,
                ' so the default can differ between two-wheel, four-wheel and combined categories.
                oPenaCnhED = Svc.consultaPenaDefaultPorTipoProcessoPenalidade(oTipoProcessoPenalidadeED, RecuperarQtdRodasCondutor)
                Me.Cursor = Cursors.Default

                If oPenaCnhED IsNot Nothing Then
                    ucpPenaJudicial.Refresh(oPenaCnhED, "")
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        Finally
            ' The client is closed in Finally, so it is released whether the call succeeds or
            ' throws.
            CGpnGen.FechaCliente(Svc)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the driver's trimmed category to a wheel class. An exact match in the two-wheel list
    ''' wins first, then an exact match in the four-wheel list. A category found in both lists
    ''' therefore returns DUAS_RODAS.
    ''' </summary>
    Private Function RecuperarQtdRodasCondutor() As GpnPenaCnhWS.categoriaEnum
        Dim oHabCategoriaRN As New HabCategoriaRN
        Dim bDuasMaisQuatro As Boolean = False

        Dim oListaDuasRodas As List(Of HabCategoriaED) = oHabCategoriaRN.ListarCategoriasDuasRodas

        For Each oDuasRodasED As HabCategoriaED In oListaDuasRodas
            If moCondutorED.categoria.Trim = oDuasRodasED.Categoria.Trim Then
                Return GpnPenaCnhWS.categoriaEnum.DUAS_RODAS
            End If
        Next

        Dim oListaQuatroRodas As List(Of HabCategoriaED) = oHabCategoriaRN.ListarCategoriasQuatroRodas

        For Each oQuatroRodasED As HabCategoriaED In oListaQuatroRodas
            If moCondutorED.categoria.Trim = oQuatroRodasED.Categoria.Trim Then
                Return GpnPenaCnhWS.categoriaEnum.QUATRO_RODAS
            End If
        Next

        ' Checks combined categories, made by joining a two-wheel entry with a four-wheel entry.
        ' For example, entries "A" and "B" match a category "AB". An unmatched category also ends
        ' as AMBAS.
        For Each oDuasRodasED As HabCategoriaED In oListaDuasRodas
            For Each oQuatroRodasED As HabCategoriaED In oListaQuatroRodas
                If moCondutorED.categoria.Trim = oDuasRodasED.Categoria.Trim + oQuatroRodasED.Categoria.Trim Then
                    Return GpnPenaCnhWS.categoriaEnum.AMBAS
                End If
            Next
        Next

        Return GpnPenaCnhWS.categoriaEnum.AMBAS
    End Function

    ''' <summary>
    ''' Disables every direct child control of each page of TabControl, page by page.
    ''' </summary>
    Private Sub DesabilitarControles()
        Dim iTab, iCtrls As Integer

        Try
            For iTab = 0 To TabControl.TabPages.Count - 1
                For iCtrls = 0 To TabControl.TabPages.Item(iTab).Controls.Count - 1
                    TabControl.TabPages.Item(iTab).Controls.Item(iCtrls).Enabled = False
                Next
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks all required fields and records every failure in ErrorProvider, instead of stopping
    ''' at the first one. Errors for the two combos are attached to their "new" buttons.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            Valida = True
            ' Clears marks left by an earlier validation, so only the current problems are shown.
            ErrorProvider.Clear()

            If prTipoDocumento.Text = String.Empty Then
                ErrorProvider.SetError(btnNovoTipoDoc, "Campo tipo de documento obrigatório.")
                Valida = False
            End If

            If txtNumeroDocumento.Text = String.Empty Then
                ErrorProvider.SetError(txtNumeroDocumento, "Campo número documento obrigatório.")
                Valida = False
            End If

            If txtDataDocumento.Text = String.Empty Then
                ErrorProvider.SetError(txtDataDocumento, "Campo data do documento obrigatório.")
                Valida = False
            End If

            If prVaraJudicial.Text = String.Empty Then
                ErrorProvider.SetError(btnNovoVaraJud, "Campo vara judicial obrigatória.")
                Valida = False
            End If

            If txtNumeroProcesso.Text = String.Empty Then
                ErrorProvider.SetError(txtNumeroProcesso, "Campo número processo obrigatório.")
                Valida = False
            End If

            ' The protocol is trimmed because the Leave handler pads it. A box holding only 13
            ' spaces would otherwise count as filled.
            If txtNumeroProtocolo.Text.Trim = String.Empty Then
                ErrorProvider.SetError(txtNumeroProtocolo, "Campo número protocolo obrigatório.")
                Valida = False
            End If

            'pena
            If ucpPenaJudicial.prQtdAno.Text = String.Empty And ucpPenaJudicial.prQtdMes.Text = String.Empty And _
               ucpPenaJudicial.prQtdDia.Text = String.Empty Then
                ' At least one of year, month or day must be filled. With a month of "6" and the
                ' rest blank, the check passes.
                ErrorProvider.SetError(ucpPenaJudicial, "Campo prazo de suspensão obrigatório.")
                Valida = False
            End If

            Return Valida
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds a new manual-process record from the form, or returns Nothing after a warning when
    ''' Valida fails. Document type and court are read from the combos' SelectedItem as ED objects.
    ''' </summary>
    Public Function RecuperarProcessoManual() As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        Try
            If Valida() = False Then
                goGeral.FunGen.Aviso("Todos campos obrigatórios devem estar preenchidos.", Nothing)
                Return Nothing
            End If

            Dim oProcessoManualED As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            Dim oProcessoPenalidadeED As New GpnProcessoPenalidadeManualWS.processoPenalidadeED
            Dim oPenaJudED As GpnPenaCnhWS.penaCnhED
            Dim oDocumentoED As GpnProcessoPenalidadeManualWS.documentoExternoED

            'tipo processo penalidade
            oPenaJudED = ucpPenaJudicial.PopulaED(GetType(GpnPenaCnhWS.penaCnhED), GetType(GpnPenaCnhWS.examePenaCnhED))

            ' Value-type members are followed by their Specified flag set to True, so that the
            ' service proxy sends them.
            oProcessoPenalidadeED.codTpProcPenl = moTipoProcessoPenalidade.codTpProcPenl
            oProcessoPenalidadeED.tipoProcessoPenalidadeED = New GpnProcessoPenalidadeManualWS.tipoProcessoPenalidadeED
            CFunGen.ClonarObjeto(oProcessoPenalidadeED.tipoProcessoPenalidadeED, moTipoProcessoPenalidade)
            oProcessoPenalidadeED.codTpProcPenlSpecified = True

            'condutor 
            oProcessoPenalidadeED.codIndivKgid251 = moCondutorED.codIndiv
            oProcessoPenalidadeED.codIndivKgid251Specified = True

            'situação 
            oProcessoPenalidadeED.codGddSituacPenl = 1
            oProcessoPenalidadeED.codGddSituacPenlSpecified = True

            oProcessoPenalidadeED.tpCnhTpRegKgid251 = moCondutorED.tpRegistro
            oProcessoPenalidadeED.tpCnhTpRegKgid251Specified = True

            oProcessoPenalidadeED.cnhRegistroKgid251 = moCondutorED.registro
            oProcessoPenalidadeED.cnhRegistroKgid251Specified = True

            'pena reter cnh
            oProcessoPenalidadeED.indReterCnhEfetivo = moTipoProcessoPenalidade.indReterCnh

            'processo penalidade manual =============================
            oProcessoManualED.nroIntPenaCnhJud = oPenaJudED.nroIntPenaCnh
            ' The chosen penalty's id goes into nroIntPenaCnhJud. Its copy in penaCnhJudicialED,
            ' the other penalty ids, and their Specified flags are then cleared.
            oProcessoManualED.nroIntPenaCnhJudSpecified = True
            oProcessoManualED.penaCnhJudicialED = New GpnProcessoPenalidadeManualWS.penaCnhED
            CFunGen.ClonarObjeto(oProcessoManualED.penaCnhJudicialED, oPenaJudED)
            oProcessoManualED.nroIntPenaCnh = Nothing
            oProcessoManualED.nroIntPenaCnhSpecified = False
            oProcessoManualED.penaCnhJudicialED.nroIntPenaCnh = Nothing
            oProcessoManualED.penaCnhJudicialED.nroIntPenaCnhSpecified = False
            oProcessoManualED.nroIntPenaCnhDet = Nothing
            oProcessoManualED.nroIntPenaCnhDetSpecified = False

            'documento externo 
            oDocumentoED = New GpnProcessoPenalidadeManualWS.documentoExternoED
            oDocumentoED.tipoDocumentoExternoED = New GpnProcessoPenalidadeManualWS.tipoDocumentoExternoED
            CFunGen.ClonarObjeto(oDocumentoED.tipoDocumentoExternoED, CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED))
            oDocumentoED.nroIntTpDocExterno = CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED).nroIntTpDocExterno
            oDocumentoED.nroIntTpDocExternoSpecified = True

            oDocumentoED.nroDoc = txtNumeroDocumento.Text.Trim
            ' The date text is expected as eight characters in ddMMyyyy order. Insert(2) gives
            ' "dd/MMyyyy", and Insert(5) then lands after the month, giving "dd/MM/yyyy" for
            ' CDate.
            oDocumentoED.dthDoc = CDate(txtDataDocumento.Text.Insert(2, "/").Insert(5, "/"))
            oDocumentoED.dthDocSpecified = True

            oDocumentoED.varaED = New GpnProcessoPenalidadeManualWS.varaED
            CFunGen.ClonarObjeto(oDocumentoED.varaED, CType(prVaraJudicial.SelectedItem, GpnVaraWS.varaED))

            oDocumentoED.nroProcesso = txtNumeroProcesso.Text.Trim

            oDocumentoED.descricaoOrigem = txtOrigem.Text.Trim

            If Not txtNumeroProtocolo.Text.Equals(String.Empty) Then
                ' The padded text is trimmed and its spaces removed before CLng. For example,
                ' eight spaces followed by "12345" become 12345.
                oDocumentoED.nroProtocolo = CLng(txtNumeroProtocolo.Text.Trim.Replace(" ", ""))
                oDocumentoED.nroProtocoloSpecified = True
            End If

            oProcessoManualED.documentoExternoED = oDocumentoED
            oProcessoManualED.processoPenalidadeED = oProcessoPenalidadeED

            Return oProcessoManualED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' With verificaAlteracao False, this delegates to the overload without parameters. With True,
    ''' it starts from the stored record, writes over only the fields that differ from the form, and
    ''' returns the record only if at least one field changed.
    ''' </summary>
    Public Function RecuperarProcessoManual(ByVal verificaAlteracao As Boolean, Optional ByVal iCodTpProc As Integer = 0) As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        If verificaAlteracao Then
            Try
                If Valida() = False Then
                    goGeral.FunGen.Aviso("Todos campos obrigatórios devem estar preenchidos.", Nothing)
                    Return Nothing
                End If

                Dim ret As Boolean = False
                Dim oProcessoPenalidadeED As New GpnProcessoPenalidadeManualWS.processoPenalidadeED
                Dim oProcessoManualED As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
                Dim oPenaCnhED As GpnPenaCnhWS.penaCnhED

                'SE ALTERAR ALGUM DADO DA PENA JUD, CRIA NOVA PENA JUD
                oPenaCnhED = ucpPenaJudicial.PopulaED(GetType(GpnPenaCnhWS.penaCnhED), GetType(GpnPenaCnhWS.examePenaCnhED))
                ' Works on a copy filled from moProcessoPenalidade, so the baseline itself is not
                ' touched by the assignments below.
                CFunGen.ClonarObjeto(oProcessoManualED, moProcessoPenalidade)
                With oProcessoManualED
                    ' If any of year, month or day differs from penaCnhResultante, a new judicial
                    ' penalty is built from the form with its id cleared. penaCnhResultante is
                    ' replaced by an empty object, and nroIntPenaCnh is cleared.
                    If .penaCnhResultante.qtdAnoSuspensao <> oPenaCnhED.qtdAnoSuspensao Or _
                       .penaCnhResultante.qtdMesSuspensao <> oPenaCnhED.qtdMesSuspensao Or _
                       .penaCnhResultante.qtdDiaSuspensao <> oPenaCnhED.qtdDiaSuspensao Then

                        ret = True

                        .nroIntPenaCnh = Nothing
                        .nroIntPenaCnhSpecified = False

                        .penaCnhJudicialED = New GpnProcessoPenalidadeManualWS.penaCnhED
                        .penaCnhJudicialED.nroIntPenaCnhSpecified = False
                        .penaCnhResultante = New GpnProcessoPenalidadeManualWS.penaCnhED
                        .penaCnhResultante.nroIntPenaCnhSpecified = False
                        CFunGen.ClonarObjeto(.penaCnhJudicialED, oPenaCnhED)
                        .penaCnhJudicialED.nroIntPenaCnh = Nothing
                        .penaCnhJudicialED.nroIntPenaCnhSpecified = False
                    End If

                    With .documentoExternoED

                        'tipo documento externo 
                        If .tipoDocumentoExternoED.nroIntTpDocExterno <> prTipoDocumento.SelectedItem.nroIntTpDocExterno Then
                            CFunGen.ClonarObjeto(.tipoDocumentoExternoED, CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED))
                            .nroIntTpDocExterno = CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED).nroIntTpDocExterno
                            .nroIntTpDocExternoSpecified = True
                            ' Each document change below clears nroIntDocExterno and its Specified
                            ' flag, so the returned document no longer carries the stored
                            ' document's internal id.
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False

                            ret = True
                        End If

                        'numero do documento
                        If .nroDoc <> txtNumeroDocumento.Text Then
                            .nroDoc = txtNumeroDocumento.Text.Trim
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False

                            ret = True
                        End If

                        'data do documento 
                        If .dthDoc.ToString("ddMMyyyy") <> txtDataDocumento.Text Then
                            .dthDoc = CDate(txtDataDocumento.Text.Insert(2, "/").Insert(5, "/"))
                            .dthDocSpecified = True
                            .dthNovaDoc = CDate(txtDataDocumento.Text.Insert(2, "/").Insert(5, "/"))
                            .dthNovaDocSpecified = True

                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False

                            ret = True
                        End If

                        'vara judicial 
                        If prVaraJudicial.SelectedItem IsNot Nothing Then
                            If .varaED IsNot Nothing Then
                                If .varaED.nroIntVara <> prVaraJudicial.SelectedItem.nroIntVara Then
                                    CFunGen.ClonarObjeto(.varaED, CType(prVaraJudicial.SelectedItem, GpnVaraWS.varaED))

                                    .nroIntDocExterno = Nothing
                                    .nroIntDocExternoSpecified = False

                                    ret = True
                                End If
                            Else
                                .varaED = New GpnProcessoPenalidadeManualWS.varaED
                                CFunGen.ClonarObjeto(.varaED, CType(prVaraJudicial.SelectedItem, GpnVaraWS.varaED))

                                .nroIntDocExterno = Nothing
                                .nroIntDocExternoSpecified = False

                                ret = True
                            End If
                        End If

                        'numero do protocolo
                        If txtNumeroProtocolo.Text.Trim <> String.Empty Then
                            ' Trim is enough here because the padding is all on the left. The new
                            ' value is stored with every space removed.
                            If .nroProtocolo <> CLng(txtNumeroProtocolo.Text.Trim) Then
                                .nroProtocolo = CLng(txtNumeroProtocolo.Text.Trim.Replace(" ", ""))
                                .nroProtocoloSpecified = True

                                .nroIntDocExterno = Nothing
                                .nroIntDocExternoSpecified = False
                                ret = True
                            End If
                        Else
                            ' An empty protocol box only clears nroProtocoloSpecified and does not
                            ' mark the record as changed.
                            If .nroProtocoloSpecified Then
                                .nroProtocoloSpecified = False
                            End If
                        End If

                        'numero do processo 
                        If .nroProcesso <> txtNumeroProcesso.Text Then
                            .nroProcesso = txtNumeroProcesso.Text.Trim

                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False

                            ret = True
                        End If

                        'descricao origem 
                        If .descricaoOrigem <> txtOrigem.Text.Trim Then
                            .descricaoOrigem = txtOrigem.Text.Trim

                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False

                            ret = True
                        End If
                    End With
                End With

                ' Nothing is returned both when validation fails and when no field changed, so
                ' callers cannot tell these two cases apart by the return value alone.
                If ret Then
                    Return oProcessoManualED
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        Else
            Return RecuperarProcessoManual()
        End If
    End Function
End Class
