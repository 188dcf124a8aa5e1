' Implements ICadastroProcessoManual as a user control for entering, editing or viewing one
' condutor's manual penalty process: its external judicial document and its judicial pena. Each of
' the three constructors sets a mode in sFuncao ("I", "A" or "D") and fills the combos. It then
' either loads a default pena from the GpnPenaCnh web service or copies an existing process into
' the fields, and detail mode also locks every input. Both RecuperarProcessoManual overloads
' validate the fields and turn them back into a processoPenalidadeManualED: one builds a fresh
' object, the other compares the screen with the copy kept in moProcessoPenalidade and returns a
' changed clone or Nothing. Changing the orgao type refills the vara combo except in detail mode.
Imports ZALVORO
Imports ZALVORO.Modulo
Imports ZALVORO.CGpnGen
Imports System.ServiceModel

Imports JalsaRia.CFunGen
Public Class ucAcidenteGrave
    Implements ICadastroProcessoManual
    ''' <summary>
    ''' Copy of the process passed to the editing constructor, created up front so ClonarObjeto has
    ''' a target. RecuperarProcessoManual(True) and AlterouListaPenaCnh compare the screen against
    ''' it; in the other modes it stays an empty object.
    ''' </summary>
    Private moProcessoPenalidade As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
    ''' <summary>
    ''' Condutor whose category picks the default pena's wheel class and whose codIndiv, tpRegistro
    ''' and registro are copied into each process built here.
    ''' </summary>
    Private moCondutorED As GpnCondutorWS.condutorGpnED
    ''' <summary>
    ''' Process type that supplies codTpProcPenl, indReterCnh and the default pena number. It is
    ''' taken as given in insert mode and cloned from the loaded process in editing mode.
    ''' </summary>
    Private moTipoProcessoPenalidade As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
    ''' <summary>
    ''' Mode flag set first in each constructor; only the value "D" is tested, to keep
    ''' cbTipOrgao_SelectedIndexChanged from clearing the vara combo while details are shown.
    ''' </summary>
    Private sFuncao As String

    ''' <summary>
    ''' Insert constructor: starts with empty document fields and preloads the default pena
    ''' configured for oTppED.
    ''' </summary>
    Public Sub New(ByVal condutorED As GpnCondutorWS.condutorGpnED, _
                   ByVal oTppED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED)
        MyBase.New()

        Try

            'Ao estender um formulário que contém um componente, tenha cuidado com o método InitializeComponent()

            'Este call é requerido para o designer.

            InitializeComponent()

            ' Set before any combo is filled so that cbTipOrgao_SelectedIndexChanged, if raised
            ' while filling, already sees a mode other than "D".
            sFuncao = "I"

            goMontaCombo.MontaComboTipoOrgao(cbTipOrgao, True)

            moCondutorED = condutorED

            ' Both fields must be assigned before RecuperarPenaPadrao, which reads the process
            ' type and, through RecuperarQtdRodasCondutor, the condutor's category.
            moTipoProcessoPenalidade = oTppED

            'Add any initialization after the InitializeComponent() call.
            goMontaCombo.MontaComboTpDocExt(prTipoDocumento, True)

            RecuperarPenaPadrao()
        Catch ex As Exception
            ' Like every catch that rethrows in this class, this rewraps the error in a plain
            ' Exception that keeps the same message and carries the original as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Editing constructor: keeps a clone of oPpmED for later change detection and shows its
    ''' resulting pena and external document in editable fields.
    ''' </summary>
    Public Sub New(ByVal condutorED As GpnCondutorWS.condutorGpnED, _
                  ByVal oPpmED As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
        MyBase.New()

        Try

            'Ao estender um formulário que contém um componente, tenha cuidado com o método InitializeComponent()

            'Este call é requerido para o designer.

            InitializeComponent()

            sFuncao = "A"

            goMontaCombo.MontaComboTipoOrgao(cbTipOrgao, True)

            ' The clone, not oPpmED itself, is what RecuperarProcessoManual(True) copies and
            ' modifies, so the caller's object is left as passed in.
            ClonarObjeto(moProcessoPenalidade, oPpmED)

            moCondutorED = condutorED

            moTipoProcessoPenalidade = New GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            ' The process type is cloned from the nested processoPenalidadeED into the
            ' GpnTipoProcessoPenalidadeWS type, because the two service proxies declare separate
            ' classes.
            ClonarObjeto(moTipoProcessoPenalidade, oPpmED.processoPenalidadeED.tipoProcessoPenalidadeED)

            ' Shows penaCnhResultante, the resulting pena, which is also what the editing overload
            ' of RecuperarProcessoManual compares the screen against.
            ucpPenaJudicial.Refresh(oPpmED.penaCnhResultante, "")
            ucpPenaJudicial.Visible = True

            'Add any initialization after the InitializeComponent() call.
            goMontaCombo.MontaComboTpDocExt(prTipoDocumento, True)

            'preencher campos doc ext não tem permissão de alterar
            If oPpmED.documentoExternoED IsNot Nothing Then

                ' When the stored document type is not among the loaded items, IndexOf returns a
                ' negative value, so the ED is appended to let the next line select it.
                If prTipoDocumento.IndexOf(oPpmED.documentoExternoED.nroIntTpDocExterno) < 0 Then
                    prTipoDocumento.AddItem(oPpmED.documentoExternoED.tipoDocumentoExternoED, -1)
                End If

                prTipoDocumento.SelectedIndex = prTipoDocumento.IndexOf(oPpmED.documentoExternoED.nroIntTpDocExterno)

                txtNumeroDocumento.Text = oPpmED.documentoExternoED.nroDoc
                ' The date is written as dd/MM/yyyy here, but the save paths read the text as
                ' eight digits without separators. That implies the text box drops the slashes.
                txtDataDocumento.Text = oPpmED.documentoExternoED.dthDoc.ToString("dd/MM/yyyy")

                txtNumeroProcesso.Text = oPpmED.documentoExternoED.nroProcesso
                prTxtDescricao.Text = oPpmED.documentoExternoED.descricaoFato

                If oPpmED.documentoExternoED.nroProtocoloSpecified Then
                    ' Pads to 13 characters with leading spaces, the same width
                    ' txtNumeroProtocolo_Leave applies; the save paths strip the spaces again
                    ' before converting to Long.
                    txtNumeroProtocolo.Text = oPpmED.documentoExternoED.nroProtocolo.ToString.PadLeft(13, " ")
                End If

                If oPpmED.documentoExternoED.varaED IsNot Nothing Then
                    ' Setting the orgao type goes first because, in this mode, a resulting
                    ' SelectedIndexChanged clears and refills prVaraJudicial. The vara is added
                    ' and selected only after that refill.
                    cbTipOrgao.Value = oPpmED.documentoExternoED.varaED.nroIntTipoOrgaoOficial
                    If prVaraJudicial.IndexOf(oPpmED.documentoExternoED.varaED.nroIntVara) < 0 Then
                        prVaraJudicial.AddItem(oPpmED.documentoExternoED.varaED, -1)
                    End If
                    prVaraJudicial.SelectedIndex = prVaraJudicial.IndexOf(oPpmED.documentoExternoED.varaED.nroIntVara)
                End If

            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Detail constructor: read-only display of a result. Combos get only description strings, not
    ''' EDs, so this instance is never used to rebuild a process.
    ''' </summary>
    Public Sub New(ByVal detalhesResED As GpnDetalhesProcessoPenalidadeWS.detalhesResultadoED)
        MyBase.New()

        'Ao estender um formulário que contém um componente, tenha cuidado com o método InitializeComponent()

        'Este call é requerido para o designer.

        InitializeComponent()

        ' With "D" set, cbTipOrgao_SelectedIndexChanged does nothing, so the single vara
        ' description added below survives the orgao type assignment.
        sFuncao = "D"

        goMontaCombo.MontaComboTipoOrgao(cbTipOrgao, True)

        Try

            If detalhesResED IsNot Nothing Then

                If detalhesResED.penaCnhJudicialED IsNot Nothing Then
                    ucpPenaJudicial.Refresh(detalhesResED.penaCnhJudicialED, "")
                End If

                If detalhesResED.documentoExternoED IsNot Nothing Then
                    With detalhesResED.documentoExternoED

                        If .tipoDocumentoExternoED IsNot Nothing Then
                            ' Each combo holds just this one description, so index 0 is the stored
                            ' value.
                            prTipoDocumento.AddItem(.tipoDocumentoExternoED.descricao, -1)
                            prTipoDocumento.SelectedIndex = 0
                        End If

                        If .varaED IsNot Nothing Then
                            cbTipOrgao.Value = .varaED.nroIntTipoOrgaoOficial
                            prVaraJudicial.AddItem(.varaED.descricao, -1)
                            prVaraJudicial.SelectedIndex = 0
                        End If

                        txtDataDocumento.Text = .dthDoc.ToString("dd/MM/yyyy")
                        txtNumeroDocumento.Text = .nroDoc

                        txtNumeroProcesso.Text = .nroProcesso.ToString
                        prTxtDescricao.Text = .descricaoFato
                        ' In this mode the protocol is only filled when its Specified flag is set;
                        ' otherwise the field stays empty.
                        If .nroProtocoloSpecified Then txtNumeroProtocolo.Text = .nroProtocolo.ToString.PadLeft(13, " ")
                    End With
                End If

            End If

            'Validacao somente para Detalhes
            prTipoDocumento.Enabled = False
            cbTipOrgao.Enabled = False
            prVaraJudicial.Enabled = False
            txtDataDocumento.Enabled = False
            txtNumeroDocumento.Enabled = False
            txtNumeroProcesso.Enabled = False
            txtNumeroProtocolo.Enabled = False
            btnNovoTipoDoc.Enabled = False
            btnNovoVaraJud.Enabled = False
            prTxtDescricao.Enabled = False
            ' After the document fields are disabled, the pena panel's own inputs are locked as
            ' well.
            AjustaEdicaoControles()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the document type dialog and, if it returns a new type, appends it to the combo and
    ''' selects it by its internal number. A Nothing result means the dialog was closed without a
    ''' type.
    ''' </summary>
    Private Sub btnNovoTipoDoc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovoTipoDoc.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim oTpDocFRM As New frmTipoDocExterno
            Dim oTpDoc As GpnTipoDocumentoExternoWS.tipoDocumentoExternoED = oTpDocFRM.CarregaForm(Nothing)

            If oTpDoc IsNot Nothing Then
                prTipoDocumento.AddItem(oTpDoc, -1)
                prTipoDocumento.SelectedIndex = prTipoDocumento.IndexOf(oTpDoc.nroIntTpDocExterno)
            End If

            ' The cursor is reset on both the normal and the error path, because TrataErro takes
            ' over the exception instead of letting it propagate.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the orgao dialog to register a new vara, pre-filtered by the chosen orgao type when
    ''' there is one, and then selects the new vara.
    ''' </summary>
    Private Sub btnNovoVaraJud_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovoVaraJud.Click
        Try

            Me.Cursor = Cursors.WaitCursor

            Dim oFrmOrgaoOficial As New frmOrgaoOficial
            Dim oVaraED As New GpnVaraWS.varaED
            Dim bResultado As Boolean = False
            ' Index 0 is treated as no orgao type chosen, so 0 is passed as the filter instead of
            ' cbTipOrgao.Value.
            If cbTipOrgao.SelectedIndex > 0 Then
                bResultado = oFrmOrgaoOficial.CarregaForm(oVaraED, "I", cbTipOrgao.Value)
            Else
                bResultado = oFrmOrgaoOficial.CarregaForm(oVaraED, "I", 0)
            End If

            If bResultado Then
                ' The orgao type is set from the new vara before it is added, since the change
                ' handler clears and refills prVaraJudicial. Adding afterwards keeps the new vara
                ' in the list.
                cbTipOrgao.Value = oVaraED.nroIntTipoOrgaoOficial
                prVaraJudicial.AddItem(oVaraED, -1)
                prVaraJudicial.SelectedIndex = prVaraJudicial.IndexOf(oVaraED.nroIntVara)
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Normalises the protocol to a right-aligned 13-character text; for example "123" becomes ten
    ''' spaces followed by "123".
    ''' </summary>
    Private Sub txtNumeroProtocolo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumeroProtocolo.Leave
        Try
            txtNumeroProtocolo.Text = txtNumeroProtocolo.Text.PadLeft(13, " ")
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#Region "Pena Judicial"

    ''' <summary>
    ''' Lets the user pick a pena and accepts it only if every exam passes two checks. Any exam with
    ''' stage code 31 is rejected. So is any exam whose tpExigePagto is specified and differs from
    ''' 1. The first failing exam shows a warning and leaves the current pena in place.
    ''' </summary>
    Private Sub btnAssociarPenaJudicial_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.Cursor = Cursors.WaitCursor


            ' A condutor is needed because ValidarPenaRodas below receives it along with the
            ' chosen pena.
            If moCondutorED Is Nothing Then
                Me.Cursor = Cursors.Default
                goGeral.FunGen.Aviso("Condutor deve ser informado.", Nothing)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor

            Dim oFrmPesq As New frmPesquisarPenaCNH
            Dim oED As GpnPenaCnhWS.penaCnhED = oFrmPesq.SelecionarPena(0)


            If oED IsNot Nothing Then

                If oED.examePenaCnhLista IsNot Nothing Then

                    For Each oExamePenaCnh As GpnPenaCnhWS.examePenaCnhED In oED.examePenaCnhLista
                        If oExamePenaCnh.codEtapaKgid602 = 31 Then
                            Me.Cursor = Cursors.Default
                            goGeral.FunGen.Aviso("Para Determinação Judicial e Determinação Judicial Condenação, quando Aula Reciclagem - o tipo deve ser Reciclagem", Nothing)
                            Exit Sub
                        End If
                        Me.Cursor = Cursors.WaitCursor

                        ' The payment check applies only when tpExigePagto is specified; exams
                        ' without the value pass this rule.
                        If oExamePenaCnh.tpExigePagtoSpecified Then
                            If oExamePenaCnh.tpExigePagto <> 1 Then
                                Me.Cursor = Cursors.Default
                                goGeral.FunGen.Aviso("Para Determinação Judicial e Determinação Judicial - Condenação o exame deve possuir indicador de pagamento - pago. Associar Pena.", Nothing)
                                Exit Sub
                            End If
                        End If
                        Me.Cursor = Cursors.WaitCursor
                    Next
                End If

                ' Runs before the panel is refreshed; if it throws, the catch below reports the
                ' error and the previously shown pena stays.
                ValidarPenaRodas(oED, moCondutorED, False)

                ucpPenaJudicial.Refresh(oED, "")
                ucpPenaJudicial.Visible = True
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Métodos genéricos"

    ''' <summary>
    ''' Shows and enables, or hides and disables, both buttons that register a new document type or
    ''' vara, together.
    ''' </summary>
    Public Sub CarregaBotoesNovo(ByVal pHabilitado As Boolean)
        Try
            Me.btnNovoTipoDoc.Enabled = pHabilitado
            Me.btnNovoTipoDoc.Visible = pHabilitado
            Me.btnNovoVaraJud.Enabled = pHabilitado
            Me.btnNovoVaraJud.Visible = pHabilitado
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Controle de Acesso"
    ''' <summary>
    ''' Makes the pena panel read-only: pena type, exam and class group, the indeterminate option
    ''' and the year, month and day quantities.
    ''' </summary>
    Private Sub AjustaEdicaoControles()
        With ucpPenaJudicial
            .prTipoPena.Enabled = False
            .gbxExameAula.Enabled = False
            .optIndeterminado.Enabled = False
            .prQtdAno.Enabled = False
            .prQtdDia.Enabled = False
            .prQtdMes.Enabled = False
        End With
    End Sub

#End Region

#Region "Pena Default"

    ''' <summary>
    ''' Asks the GpnPenaCnh service for the default pena of the current process type and the
    ''' condutor's wheel class, and shows it in the pena panel. Nothing is fetched when the type is
    ''' missing or its default pena number is 0.
    ''' </summary>
    Private Sub RecuperarPenaPadrao()
        Try
            If moTipoProcessoPenalidade IsNot Nothing Then

                If moTipoProcessoPenalidade.nroIntPenaCnhDefault <> 0 Then


                    Dim oTppGpnWS As New GpnPenaCnhWS.tipoProcessoPenalidadeED
                    Dim oPena As New GpnPenaCnhWS.penaCnhED
                    Dim oServ As New GpnPenaCnhWS.GpnPenaCnhRNImplClient(GetBind(), GetEndpointAddress("GpnPenaCnh"))
                    gSubSetaDadosSessao(oServ)

                    ' The process type is cloned into the GpnPenaCnhWS proxy's own
                    ' tipoProcessoPenalidadeED class, which the service call expects.
                    ClonarObjeto(oTppGpnWS, moTipoProcessoPenalidade)

                    Me.Cursor = Cursors.WaitCursor

                    Try
                        oPena = oServ.consultaPenaDefaultPorTipoProcessoPenalidade(oTppGpnWS, RecuperarQtdRodasCondutor())
                    Finally
                        ' The client is closed in Finally, so the channel is released even when
                        ' the query faults. The outer catch then resets the cursor and rethrows.
                        CGpnGen.FechaCliente(oServ)
                    End Try
                    Me.Cursor = Cursors.Default

                    ' A Nothing reply leaves the pena panel as it was.
                    If oPena IsNot Nothing Then
                        Me.ucpPenaJudicial.Refresh(oPena, "")
                    End If

                End If
            End If


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the condutor's category to a wheel class by trimmed exact match, checking in order the
    ''' two-wheel list, the four-wheel list, then every two-wheel category concatenated with every
    ''' four-wheel one. For example, with X in the first list and Y in the second, a category "X"
    ''' gives DUAS_RODAS, "Y" gives QUATRO_RODAS and "XY" gives AMBAS. A category matching nothing
    ''' also yields AMBAS.
    ''' </summary>
    Private Function RecuperarQtdRodasCondutor() As GpnPenaCnhWS.categoriaEnum
        Dim oRNCategoria As New HabCategoriaRN
        Dim bExisteCategoria As Boolean = False

        Dim oListaUmaRodas As List(Of HabCategoriaED) = oRNCategoria.ListarCategoriasDuasRodas

        'Ver de duas rodas
        For Each oHabCategUmaRodaED As HabCategoriaED In oListaUmaRodas
            ' The null check sits inside each loop, so the exception for a missing category is
            ' raised only when the list being walked has at least one entry.
            If moCondutorED.categoria IsNot Nothing Then
                If moCondutorED.categoria.Trim = oHabCategUmaRodaED.Categoria.Trim Then
                    Return GpnPenaCnhWS.categoriaEnum.DUAS_RODAS
                End If
            Else
                Throw New Exception("A categoria do condutor não foi encontrada")
            End If
        Next

        Dim oListaQuatroRodas As List(Of HabCategoriaED) = oRNCategoria.ListarCategoriasQuatroRodas

        'Ver quatro rodas
        For Each oHabCategQuatroRodasED As HabCategoriaED In oListaQuatroRodas
            If moCondutorED.categoria IsNot Nothing Then
                If moCondutorED.categoria.Trim = oHabCategQuatroRodasED.Categoria.Trim Then
                    Return GpnPenaCnhWS.categoriaEnum.QUATRO_RODAS
                End If
            Else
                Throw New Exception("A categoria do condutor não foi encontrada")
            End If
        Next

        'Ver combinada
        For Each oHabCategUmaRodaED As HabCategoriaED In oListaUmaRodas
            For Each oHabCategQuatroRodasED As HabCategoriaED In oListaQuatroRodas
                If moCondutorED.categoria IsNot Nothing Then
                    If moCondutorED.categoria.Trim = oHabCategUmaRodaED.Categoria.Trim + oHabCategQuatroRodasED.Categoria.Trim Then
                        Return GpnPenaCnhWS.categoriaEnum.AMBAS
                    End If
                Else
                    Throw New Exception("A categoria do condutor não foi encontrada")
                End If
            Next
        Next

        ' Fallback when no list produced a match, including when both lists are empty.
        Return GpnPenaCnhWS.categoriaEnum.AMBAS

    End Function


#End Region

#Region "Métodos ICadastroProcessoManual"

    Private Sub DesabilitarControles()
        Try
            'desabilitar botão
            For nPosTabCtrl As Integer = 1 To tabControl.TabPages.Count
                For nPos As Integer = 0 To tabControl.TabPages(nPosTabCtrl).Controls.Count
                    tabControl.TabPages(nPosTabCtrl).Controls(nPos).Enabled = False
                Next
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks that all six document fields are filled, marking every empty one in ErrorProvider
    ''' before returning, so the user sees all missing fields at once.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            Dim bResultado As Boolean = True

            ' Clears marks left by the previous validation so fields that are now filled lose
            ' their error icon.
            ErrorProvider.Clear()

            If prTipoDocumento.Text = String.Empty Then
                ' Combo errors are attached to the neighbouring "new" button rather than to the
                ' combo itself.
                ErrorProvider.SetError(btnNovoTipoDoc, "Campo tipo de documento obrigatório.")
                bResultado = False
            End If

            If txtNumeroDocumento.Text = String.Empty Then
                ErrorProvider.SetError(txtNumeroDocumento, "Campo número documento obrigatório.")
                bResultado = False
            End If

            If txtDataDocumento.Text = String.Empty Then
                ErrorProvider.SetError(txtDataDocumento, "Campo data do documento obrigatório.")
                bResultado = False
            End If

            If prVaraJudicial.Text = String.Empty Then
                ErrorProvider.SetError(btnNovoVaraJud, "Campo vara judicial obrigatória.")
                bResultado = False
            End If

            If txtNumeroProcesso.Text = String.Empty Then
                ErrorProvider.SetError(txtNumeroProcesso, "Campo número processo obrigatório.")
                bResultado = False
            End If

            If txtNumeroProtocolo.Text = String.Empty Then
                ErrorProvider.SetError(txtNumeroProtocolo, "Campo número protocolo obrigatório.")
                bResultado = False
            End If

            Return bResultado

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds a completely new manual process from the screen: process data from the condutor and
    ''' process type, the judicial pena from the panel, and a new external document from the fields.
    ''' It returns Nothing after a warning when validation fails.
    ''' </summary>
    Public Function RecuperarProcessoManual() As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        Try

            If Not Valida() Then
                goGeral.FunGen.Aviso("Todos campos obrigatórios devem estar preenchidos.", Nothing)
                Return Nothing
            End If

            Dim oPPManEd As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED()

            Dim oProcPenaEd As New GpnProcessoPenalidadeManualWS.processoPenalidadeED


            ' PopulaED receives the GpnPenaCnhWS types so that the pena and its exams are built as
            ' that proxy's classes; ClonarObjeto later copies them into the manual process proxy's
            ' classes.
            Dim oPenaCnhEd As GpnPenaCnhWS.penaCnhED = ucpPenaJudicial.PopulaED(GetType(GpnPenaCnhWS.penaCnhED), GetType(GpnPenaCnhWS.examePenaCnhED))


            oProcPenaEd.codTpProcPenl = moTipoProcessoPenalidade.codTpProcPenl
            oProcPenaEd.tipoProcessoPenalidadeED = New GpnProcessoPenalidadeManualWS.tipoProcessoPenalidadeED
            ClonarObjeto(oProcPenaEd.tipoProcessoPenalidadeED, moTipoProcessoPenalidade)

            ' The proxy classes use the XmlSerializer *Specified pattern: a value type field is
            ' sent only when its companion flag is True, so each assignment here is paired with
            ' its flag.
            oProcPenaEd.codTpProcPenlSpecified = True

            oProcPenaEd.codIndivKgid251 = moCondutorED.codIndiv
            oProcPenaEd.codIndivKgid251Specified = True

            ' Every process built here starts with situation code 1.
            oProcPenaEd.codGddSituacPenl = 1
            oProcPenaEd.codGddSituacPenlSpecified = True

            oProcPenaEd.tpCnhTpRegKgid251 = moCondutorED.tpRegistro
            oProcPenaEd.tpCnhTpRegKgid251Specified = True

            oProcPenaEd.cnhRegistroKgid251 = moCondutorED.registro
            oProcPenaEd.cnhRegistroKgid251Specified = True

            oProcPenaEd.indReterCnhEfetivo = moTipoProcessoPenalidade.indReterCnh

            'Pena
            oPPManEd.nroIntPenaCnhJud = oPenaCnhEd.nroIntPenaCnh
            oPPManEd.nroIntPenaCnhJudSpecified = True

            oPPManEd.penaCnhJudicialED = New GpnProcessoPenalidadeManualWS.penaCnhED
            ClonarObjeto(oPPManEd.penaCnhJudicialED, oPenaCnhEd)

            ' The pena number is cleared on both the process and the cloned judicial pena, leaving
            ' only nroIntPenaCnhJud to carry the panel's pena number.
            oPPManEd.nroIntPenaCnh = Nothing
            oPPManEd.nroIntPenaCnhSpecified = False
            oPPManEd.penaCnhJudicialED.nroIntPenaCnh = Nothing
            oPPManEd.penaCnhJudicialED.nroIntPenaCnhSpecified = False

            'Notifica condutor
            oPPManEd.indNotificaCondutor = CStr("S")

            'Nro Det
            oPPManEd.nroIntPenaCnhDet = Nothing
            oPPManEd.nroIntPenaCnhDetSpecified = False

            'CRIAR DOC EXT
            Dim oDocExtED As New GpnProcessoPenalidadeManualWS.documentoExternoED()
            oDocExtED.tipoDocumentoExternoED = New GpnProcessoPenalidadeManualWS.tipoDocumentoExternoED
            ' The selected item is cast to the GpnTipoDocumentoExternoWS type, which matches the
            ' EDs added by the constructors and btnNovoTipoDoc_Click.
            ClonarObjeto(oDocExtED.tipoDocumentoExternoED, CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED))
            oDocExtED.nroIntTpDocExterno = CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED).nroIntTpDocExterno
            oDocExtED.nroIntTpDocExternoSpecified = True

            oDocExtED.nroDoc = txtNumeroDocumento.Text.Trim()

            ' The text is expected as eight digits; inserting "/" at 2 and then at 5 turns
            ' "DDMMYYYY" into "DD/MMYYYY" and then "DD/MM/YYYY", which CType parses with the
            ' current culture's date format.
            oDocExtED.dthDoc = (CType(txtDataDocumento.Text.Insert(2, "/").Insert(5, "/"), DateTime))
            oDocExtED.dthDocSpecified = True

            oDocExtED.varaED = New GpnProcessoPenalidadeManualWS.varaED
            ClonarObjeto(oDocExtED.varaED, CType(prVaraJudicial.SelectedItem, GpnVaraWS.varaED))

            oDocExtED.nroProcesso = txtNumeroProcesso.Text.Trim()
            If Not (txtNumeroProtocolo.Text.Equals(String.Empty)) Then
                ' Removes the padding spaces added by txtNumeroProtocolo_Leave before converting;
                ' for example, ten spaces plus "123" becomes 123. Non-digit text makes the
                ' conversion throw, and the catch rewraps that error.
                oDocExtED.nroProtocolo = (CType(txtNumeroProtocolo.Text.Trim().Replace(" ", ""), Long))
                oDocExtED.nroProtocoloSpecified = True
            End If

            oDocExtED.descricaoFato = prTxtDescricao.Text.Trim()

            oPPManEd.documentoExternoED = oDocExtED

            'Processo
            oPPManEd.processoPenalidadeED = oProcPenaEd

            Return oPPManEd

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    'Utilizada somente na alteração
    Private Function AlterouListaPenaCnh(ByVal penaCNHJud As GpnPenaCnhWS.penaCnhED) As Boolean
        Try
            Dim bAlterouLista As Boolean = False
            'Testa se já havia penaCnh cadastrado ou se foi incluído um novo
            If (penaCNHJud Is Nothing And moProcessoPenalidade.penaCnhJudicialED IsNot Nothing) _
            OrElse (penaCNHJud IsNot Nothing And moProcessoPenalidade.penaCnhJudicialED Is Nothing) Then
                bAlterouLista = True
            Else
                'Testa se alterou o número de registro da lista
                Dim nQtdNova As Integer = If(penaCNHJud.examePenaCnhLista Is Nothing, 0, penaCNHJud.examePenaCnhLista.Length)
                Dim nQtdOriginal As Integer = If(moProcessoPenalidade.penaCnhJudicialED.examePenaCnhLista Is Nothing, 0, moProcessoPenalidade.penaCnhJudicialED.examePenaCnhLista.Length)
                If Not nQtdNova = nQtdOriginal Then
                    bAlterouLista = True
                ElseIf nQtdNova > 0 Then
                    'Testa se houve alteração na lista na etapa ou se marcou como pago o indicador de pagamento
                    For Each oExamePenaCNH As GpnPenaCnhWS.examePenaCnhED In penaCNHJud.examePenaCnhLista
                        Dim bObjEncontrado As Boolean = False
                        For Each oExamePenaCNHManual As GpnProcessoPenalidadeManualWS.examePenaCnhED In moProcessoPenalidade.penaCnhJudicialED.examePenaCnhLista
                            If oExamePenaCNH.codEtapaKgid602 = oExamePenaCNHManual.codEtapaKgid602 AndAlso _
                            oExamePenaCNH.tpExigePagto = oExamePenaCNHManual.tpExigePagto Then
                                bObjEncontrado = True
                                Exit For
                            End If
                        Next
                        If Not bObjEncontrado Then
                            bAlterouLista = True
                            Exit For
                        End If
                    Next

                End If
            End If
            Return bAlterouLista
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' With verificaAlteracao False it just delegates to the parameterless overload. Otherwise it
    ''' clones the loaded process, applies each field that differs on screen, and returns the clone
    ''' only if something changed; Nothing means either no change or failed validation. Any change
    ''' to a document field clears nroIntDocExterno and its flag.
    ''' </summary>
    Public Function RecuperarProcessoManual(ByVal verificaAlteracao As Boolean, Optional ByVal iCodTpProc As Integer = 0) As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        If verificaAlteracao Then
            Try

                If Not Valida() Then
                    goGeral.FunGen.Aviso("Todos campos obrigatórios devem estar preenchidos.", Nothing)
                    Return Nothing
                End If

                Dim bAlterou As Boolean = False

                'Processo penalidade manual que será alterado
                Dim oProcPen As New GpnProcessoPenalidadeManualWS.processoPenalidadeED

                'Processo penalidade manualED que será alterado e do qual retiraremos os objetos a serem alterados
                Dim oProcPenManual As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED

                'Pena cnh judicial que será alterada
                Dim oPenaCnh As GpnPenaCnhWS.penaCnhED = Me.ucpPenaJudicial.PopulaED(GetType(GpnPenaCnhWS.penaCnhED), GetType(GpnPenaCnhWS.examePenaCnhED))

                'Atribuirá o processoPenalidadeManual original
                ClonarObjeto(oProcPenManual, moProcessoPenalidade)

                'Pena
                With oProcPenManual
                    ' Or, not OrElse, is used here, so AlterouListaPenaCnh runs even when a
                    ' quantity already differs; the result is the same, only the evaluation
                    ' differs.
                    If .penaCnhResultante.qtdAnoSuspensao <> oPenaCnh.qtdAnoSuspensao Or _
                    .penaCnhResultante.qtdMesSuspensao <> oPenaCnh.qtdMesSuspensao Or _
                    .penaCnhResultante.qtdDiaSuspensao <> oPenaCnh.qtdDiaSuspensao Or _
                    AlterouListaPenaCnh(oPenaCnh) Then 'Verifico se alterou a pena

                        bAlterou = True

                        .nroIntPenaCnh = Nothing
                        .nroIntPenaCnhSpecified = False
                        ' When the pena changed, both the judicial and the resulting pena are
                        ' replaced by fresh objects; only the judicial one receives the panel's
                        ' data, with its number cleared.
                        .penaCnhJudicialED = New GpnProcessoPenalidadeManualWS.penaCnhED
                        .penaCnhJudicialED.nroIntPenaCnhSpecified = False
                        .penaCnhResultante = New GpnProcessoPenalidadeManualWS.penaCnhED
                        .penaCnhResultante.nroIntPenaCnhSpecified = False

                        ClonarObjeto(.penaCnhJudicialED, oPenaCnh)
                        .penaCnhJudicialED.nroIntPenaCnh = Nothing
                        .penaCnhJudicialED.nroIntPenaCnhSpecified = False

                    End If

                    'Documento Externo
                    If .documentoExternoED Is Nothing Then
                        .documentoExternoED = New GpnProcessoPenalidadeManualWS.documentoExternoED
                        .documentoExternoED.tipoDocumentoExternoED = New GpnProcessoPenalidadeManualWS.tipoDocumentoExternoED
                    End If
                    With .documentoExternoED
                        'Testa se há alteração no tpDocumentoExterno
                        If .tipoDocumentoExternoED.nroIntTpDocExterno <> prTipoDocumento.SelectedItem.nroIntTpDocExterno Then
                            ClonarObjeto(.tipoDocumentoExternoED, CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED))
                            .nroIntTpDocExterno = CType(prTipoDocumento.SelectedItem, GpnTipoDocumentoExternoWS.tipoDocumentoExternoED).nroIntTpDocExterno
                            .nroIntTpDocExternoSpecified = True
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False
                            bAlterou = True
                        End If

                        'Testa alteração do número de documento
                        If .nroDoc <> txtNumeroDocumento.Text Then
                            .nroDoc = txtNumeroDocumento.Text.Trim()
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False
                            bAlterou = True
                        End If

                        'Testa alteração na data de documento
                        If .dthDoc.ToString("ddMMyyyy") <> txtDataDocumento.Text Then
                            .dthDoc = (CType(txtDataDocumento.Text.Insert(2, "/").Insert(5, "/"), DateTime))
                            .dthDocSpecified = True
                            .dthNovaDoc = (CType(txtDataDocumento.Text.Insert(2, "/").Insert(5, "/"), DateTime))
                            .dthNovaDocSpecified = True
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False
                            bAlterou = True
                        End If

                        ' No vara selected leaves the stored vara as it was.
                        If prVaraJudicial.SelectedItem IsNot Nothing Then
                            'Testa alteração da vara judicial
                            If .varaED IsNot Nothing Then
                                If .varaED.nroIntVara <> prVaraJudicial.SelectedItem.nroIntVara Then
                                    ClonarObjeto(.varaED, CType(prVaraJudicial.SelectedItem, GpnVaraWS.varaED))
                                    .nroIntDocExterno = Nothing
                                    .nroIntDocExternoSpecified = False
                                    bAlterou = True
                                End If
                            Else
                                .varaED = New GpnProcessoPenalidadeManualWS.varaED
                                ClonarObjeto(.varaED, CType(prVaraJudicial.SelectedItem, GpnVaraWS.varaED))
                                .nroIntDocExterno = Nothing
                                .nroIntDocExternoSpecified = False
                                bAlterou = True
                            End If
                        End If

                        'Testa alteração do número do protocolo
                        'Alterei para se for vazio, o usuário não terá informado protocolo
                        If txtNumeroProtocolo.Text.Trim() <> String.Empty Then
                            ' Leading padding spaces are trimmed before CLng. The string assigned
                            ' on the next line converts implicitly to the Long field.
                            If .nroProtocolo <> CLng(txtNumeroProtocolo.Text.Trim()) Then
                                .nroProtocolo = txtNumeroProtocolo.Text.Trim().Replace(" ", "")
                                .nroProtocoloSpecified = True
                                .nroIntDocExterno = Nothing
                                .nroIntDocExternoSpecified = False
                                bAlterou = True
                            End If
                        Else
                            ' An empty protocol only lowers the Specified flag so the value is not
                            ' sent. This does not set bAlterou, so on its own it does not count as
                            ' a change.
                            If .nroProtocoloSpecified Then
                                .nroProtocoloSpecified = False
                            End If
                        End If

                        'Testa alteração do número do processo
                        If .nroProcesso <> txtNumeroProcesso.Text Then
                            .nroProcesso = txtNumeroProcesso.Text.Trim()
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False
                            bAlterou = True
                        End If

                        'Testa alteração do fato descrito
                        If If(.descricaoFato, String.Empty).Trim() <> prTxtDescricao.Text.Trim() Then
                            .nroIntDocExterno = Nothing
                            .nroIntDocExternoSpecified = False
                            .descricaoFato = prTxtDescricao.Text.Trim()
                            bAlterou = True
                        End If

                    End With


                End With


                ' Returning Nothing when nothing changed lets the caller skip saving an unchanged
                ' process.
                If bAlterou Then
                    Return oProcPenManual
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

#End Region

    ''' <summary>
    ''' Refills the vara combo for the newly chosen orgao type, passing the user's setor as a filter
    ''' only when it equals "CPM" and an empty string otherwise. In detail mode the handler does
    ''' nothing, so the single stored vara stays visible.
    ''' </summary>
    Private Sub cbTipOrgao_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbTipOrgao.SelectedIndexChanged
        If sFuncao <> "D" Then

            prVaraJudicial.Clear()

            ' Index 0 is treated as no orgao type; the vara combo is then left empty after the
            ' Clear above.
            If cbTipOrgao.SelectedIndex > 0 Then
                If goGeral.MTM.setor.ToString.Equals("CPM") Then
                    goMontaCombo.MontaComboVara(prVaraJudicial, True, cbTipOrgao.Value, Nothing, goGeral.MTM.setor)
                Else
                    goMontaCombo.MontaComboVara(prVaraJudicial, True, cbTipOrgao.Value, Nothing, "")
                End If
            End If

        End If
    End Sub
End Class
