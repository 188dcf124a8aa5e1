' Backs a user control for editing a penalty record that holds a suspension, exams, or both. The
' record is kept as a late-bound object in moPenaCnhED. The loaders fetch it from the GpnPenaCnh
' web service, either by penalty number or by penalty process, or take a caller's object through
' Refresh, and each then calls PopulaTela to paint the screen. In the other direction, Valida
' checks the controls and PopulaED builds a new object of a caller-given type, collecting exam
' entries through AddExameLista. Every service call opens a client, stamps session data on it and
' closes it in Finally, while check and combo handlers fetch class-hour counts and resize the
' layout.
Imports JalsaRia
Imports ZALVORO

Partial Public Class ucPenaCNH
    ''' <summary>
    ''' Raised only at runtime, after prTipoPena's selection has changed and the group boxes and
    ''' control height have been rearranged for the new type.
    ''' </summary>
    Public Event TipoPenaChange(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Current penalty record, held late-bound so it can be a GpnPenaCnhWS.penaCnhED or any caller
    ''' type passed to Refresh. Nothing means no record is loaded. PopulaTela paints from it, and
    ''' PopulaED copies its internal number into each object it builds.
    ''' </summary>
    Private moPenaCnhED As Object
    ''' <summary>
    ''' Filled by AddExameLista only while PopulaED runs; PopulaED resets it to Nothing first, and
    ''' AddExameLista relies on PopulaED having created the list before any call.
    ''' </summary>
    Private lstExPenaCnhED As List(Of Object)

    ''' <summary>
    ''' Runtime types recorded by PopulaED; the exam type is what AddExameLista instantiates and
    ''' what the examePenaCnhLista array is created with.
    ''' </summary>
    Private moTipoPenaCnhED As Type
    Private moTipoExamePenaCnhED As Type

    ''' <summary>
    ''' Numeric value of the selected type entry: 1 suspension, 2 exams, 3 both, and 0 for the blank
    ''' first entry added by PopulaCombos.
    ''' </summary>
    Public ReadOnly Property TipoPena As Integer
        Get
            Return CInt(prTipoPena.Value)
        End Get
    End Property

    ''' <summary>
    ''' Looks up one penalty by internal number through consultaSimples. A found record is painted
    ''' and gives True. When the service returns Nothing, moPenaCnhED becomes Nothing but PopulaTela
    ''' is not called, so the screen keeps whatever it showed before and the caller only sees False.
    ''' </summary>
    Public Function ConsultaPorPena(ByVal iNroIntPenaCnh As Integer) As Boolean
        Dim oServico As GpnPenaCnhWS.GpnPenaCnhRNImplClient = Nothing
        Try

            oServico = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            CGpnGen.gSubSetaDadosSessao(oServico)

            moPenaCnhED = New GpnPenaCnhWS.penaCnhED
            moPenaCnhED.nroIntPenaCnh = iNroIntPenaCnh
            ' Generated service proxies send a value-type field only when its Specified flag is
            ' True, so the number would be omitted without this line.
            moPenaCnhED.nroIntPenaCnhSpecified = True
            moPenaCnhED = oServico.consultaSimples(moPenaCnhED)
            If moPenaCnhED IsNot Nothing Then
                PopulaTela()
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' Rewraps with the same message and keeps the original as the inner exception; every
            ' method here except the event handlers follows this pattern.
            Throw New Exception(ex.Message, ex)
        Finally
            ' Runs on every exit path, including the early Returns inside the Try.
            CGpnGen.FechaCliente(oServico)
        End Try
    End Function

    ''' <summary>
    ''' Finds the internal penalty number that applies to a penalty process. It first reads the
    ''' process from the GpnProcessoPenalidade service to learn its type code, then picks one of
    ''' four default-penalty queries on the GpnPenaCnh service. For example, type 22 goes to
    ''' consultaPenaDefaultCassacao, stores the result in moPenaCnhED and returns its nroIntPenaCnh,
    ''' while type 14 uses the SDDI165 query and leaves moPenaCnhED untouched. It returns 0 when the
    ''' process or the penalty is not found, and it never repaints the screen.
    ''' </summary>
    Public Function ConsultaNroIntPena(ByVal iCodProcessoPenalidade As Long) As Integer
        ' The two processoPenalidadeED variables come from different service proxies and are
        ' distinct types: the Infra one is only for the process service, the Cass one only for the
        ' penalty service.
        Dim oPenaCnhEDCass As GpnPenaCnhWS.processoPenalidadeED
        Dim oPenaCnhEDInfra As GpnProcessoPenalidadeWS.processoPenalidadeED
        Dim oPenaCnhServico As GpnPenaCnhWS.GpnPenaCnhRNImplClient = Nothing
        Dim oServicoProcessoPenalidade As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = Nothing
        Dim oPenaCnhED As GpnPenaCnhWS.penaCnhED
        Try

            oPenaCnhServico = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            oServicoProcessoPenalidade = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            oPenaCnhEDCass = New GpnPenaCnhWS.processoPenalidadeED
            oPenaCnhEDInfra = New GpnProcessoPenalidadeWS.processoPenalidadeED
            oPenaCnhED = New GpnPenaCnhWS.penaCnhED

            ' Both clients need session data before their first call.
            CGpnGen.gSubSetaDadosSessao(oPenaCnhServico)
            CGpnGen.gSubSetaDadosSessao(oServicoProcessoPenalidade)

            oPenaCnhEDInfra.codProcessoPenalidade = iCodProcessoPenalidade
            oPenaCnhEDInfra.codProcessoPenalidadeSpecified = True

            ' The request object is replaced by the response; Nothing means the process does not
            ' exist and the function goes straight to returning 0.
            oPenaCnhEDInfra = oServicoProcessoPenalidade.consultaSimples(oPenaCnhEDInfra)
            If oPenaCnhEDInfra IsNot Nothing Then
                ' Types 14 and 21 build a fresh request that carries the process type nested in
                ' tipoProcessoPenalidadeED as well as the code. The other branches send only the
                ' process code.
                If oPenaCnhEDInfra.codTpProcPenl = 14 Then
                    Dim oPenaCnhEDCnh As New GpnPenaCnhWS.processoPenalidadeED
                    oPenaCnhEDCnh.codProcessoPenalidade = oPenaCnhEDInfra.codProcessoPenalidade
                    oPenaCnhEDCnh.codProcessoPenalidadeSpecified = True

                    oPenaCnhEDCnh.tipoProcessoPenalidadeED = New GpnPenaCnhWS.tipoProcessoPenalidadeED
                    oPenaCnhEDCnh.tipoProcessoPenalidadeED.codTpProcPenl = oPenaCnhEDInfra.codTpProcPenl
                    oPenaCnhEDCnh.tipoProcessoPenalidadeED.codTpProcPenlSpecified = True
                    oPenaCnhED = oPenaCnhServico.consultaPenaDefaultSDDI165(oPenaCnhEDCnh)
                ElseIf oPenaCnhEDInfra.codTpProcPenl = 21 Then
                    Dim oPenaCnhEDCnh As New GpnPenaCnhWS.processoPenalidadeED
                    oPenaCnhEDCnh.codProcessoPenalidade = oPenaCnhEDInfra.codProcessoPenalidade
                    oPenaCnhEDCnh.codProcessoPenalidadeSpecified = True

                    oPenaCnhEDCnh.tipoProcessoPenalidadeED = New GpnPenaCnhWS.tipoProcessoPenalidadeED
                    oPenaCnhEDCnh.tipoProcessoPenalidadeED.codTpProcPenl = oPenaCnhEDInfra.codTpProcPenl
                    oPenaCnhEDCnh.tipoProcessoPenalidadeED.codTpProcPenlSpecified = True
                    oPenaCnhED = oPenaCnhServico.consultaPenaDefaultSDDI173(oPenaCnhEDCnh)
                ElseIf oPenaCnhEDInfra.codTpProcPenl = 22 Or oPenaCnhEDInfra.codTpProcPenl = 24 Then   ' Cassação
                    oPenaCnhEDCass.codProcessoPenalidade = iCodProcessoPenalidade
                    oPenaCnhEDCass.codProcessoPenalidadeSpecified = True
                    ' The fresh instance is overwritten by the service result on the next line, so
                    ' moPenaCnhED ends up Nothing if the query finds nothing.
                    moPenaCnhED = New GpnPenaCnhWS.penaCnhED
                    moPenaCnhED = oPenaCnhServico.consultaPenaDefaultCassacao(oPenaCnhEDCass)
                Else   ' Demais Pena Cnh
                    oPenaCnhEDCass.codProcessoPenalidade = iCodProcessoPenalidade
                    oPenaCnhEDCass.codProcessoPenalidadeSpecified = True
                    moPenaCnhED = New GpnPenaCnhWS.penaCnhED
                    moPenaCnhED = oPenaCnhServico.consultaPenaDefaultParaProcesso(oPenaCnhEDCass)
                End If
                ' For types 14 and 21 the local result is used, otherwise moPenaCnhED. When nothing
                ' is found, the function falls through to 0.
                If oPenaCnhEDInfra.codTpProcPenl = 14 Or oPenaCnhEDInfra.codTpProcPenl = 21 Then
                    If oPenaCnhED IsNot Nothing Then Return oPenaCnhED.nroIntPenaCnh
                ElseIf moPenaCnhED IsNot Nothing Then
                    Return moPenaCnhED.nroIntPenaCnh
                End If
            End If
            ' Reached when the process lookup returned Nothing or the chosen penalty query
            ' returned Nothing.
            Return 0
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ' Both clients are closed whichever call failed, in the same order they were opened.
            CGpnGen.FechaCliente(oPenaCnhServico)
            CGpnGen.FechaCliente(oServicoProcessoPenalidade)
        End Try
    End Function

    ''' <summary>
    ''' Loads the default penalty when the caller already knows the process type, so no process
    ''' lookup is needed. Codes 22 and 24 use the cassation query; every other code, including 14
    ''' and 21, uses consultaPenaDefaultParaProcesso. A result is painted and gives True. Nothing
    ''' gives False with moPenaCnhED cleared and the screen left unchanged.
    ''' </summary>
    Public Function ConsultaPenaDefault(ByVal iCodProcessoPenalidade As Long, ByVal iCodTpProc As Integer) As Boolean
        Dim oPenaCnhEDCass As GpnPenaCnhWS.processoPenalidadeED
        Dim oPenaCnhServico As GpnPenaCnhWS.GpnPenaCnhRNImplClient = Nothing

        Try
            oPenaCnhServico = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            CGpnGen.gSubSetaDadosSessao(oPenaCnhServico)

            oPenaCnhEDCass = New GpnPenaCnhWS.processoPenalidadeED
            oPenaCnhEDCass.codProcessoPenalidade = iCodProcessoPenalidade
            oPenaCnhEDCass.codProcessoPenalidadeSpecified = True

            moPenaCnhED = New GpnPenaCnhWS.penaCnhED
            If iCodTpProc = 22 Or iCodTpProc = 24 Then  ' Cassação
                moPenaCnhED = oPenaCnhServico.consultaPenaDefaultCassacao(oPenaCnhEDCass)
            Else    ' Demais Pena Cnh
                moPenaCnhED = oPenaCnhServico.consultaPenaDefaultParaProcesso(oPenaCnhEDCass)
            End If

            If moPenaCnhED IsNot Nothing Then
                PopulaTela()
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            CGpnGen.FechaCliente(oPenaCnhServico)
        End Try
    End Function

    ''' <summary>
    ''' Shows a caller-supplied penalty, or clears the control when given Nothing. Otherwise a fresh
    ''' instance of the argument's runtime type is created and filled through CFunGen.ClonarObjeto.
    ''' The Specified flags for the number, the three suspension quantities and every exam entry are
    ''' then assigned straight from the source before painting.
    ''' </summary>
    Public Sub Refresh(ByVal oPenaCnhED As Object, Optional ByVal sCategCondutor As String = "")
        Try
            If oPenaCnhED Is Nothing Then
                Limpar()
            Else
                moPenaCnhED = Activator.CreateInstance(oPenaCnhED.GetType)
                CFunGen.ClonarObjeto(moPenaCnhED, oPenaCnhED)
                ' Driver category passed by the caller, stored with the record.
                msCategoria = sCategCondutor

                moPenaCnhED.nroIntPenaCnhSpecified = oPenaCnhED.nroIntPenaCnhSpecified
                moPenaCnhED.qtdAnoSuspensaoSpecified = oPenaCnhED.qtdAnoSuspensaoSpecified
                moPenaCnhED.qtdMesSuspensaoSpecified = oPenaCnhED.qtdMesSuspensaoSpecified
                moPenaCnhED.qtdDiaSuspensaoSpecified = oPenaCnhED.qtdDiaSuspensaoSpecified
                ' The loop indexes the new object's exam list by the source's length, so both
                ' lists are taken to line up entry by entry.
                If oPenaCnhED.examePenaCnhLista IsNot Nothing Then
                    Dim i As Integer
                    For i = 0 To oPenaCnhED.examePenaCnhLista.Length - 1
                        moPenaCnhED.examePenaCnhLista(i).codEtapaKgid602Specified = oPenaCnhED.examePenaCnhLista(i).codEtapaKgid602Specified
                        moPenaCnhED.examePenaCnhLista(i).nroIntExameGpnPenaSpecified = oPenaCnhED.examePenaCnhLista(i).nroIntExameGpnPenaSpecified
                        moPenaCnhED.examePenaCnhLista(i).nroIntPenaCnhSpecified = oPenaCnhED.examePenaCnhLista(i).nroIntPenaCnhSpecified
                        moPenaCnhED.examePenaCnhLista(i).qtdAulaSpecified = oPenaCnhED.examePenaCnhLista(i).qtdAulaSpecified
                        moPenaCnhED.examePenaCnhLista(i).samdDataSistemaSpecified = oPenaCnhED.examePenaCnhLista(i).samdDataSistemaSpecified
                    Next
                End If

                PopulaTela()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Drops the record and exam list before repainting. PopulaTela with no record only deselects
    ''' the type combo, and LimparCampos then empties and unbolds every field.
    ''' </summary>
    Public Sub Limpar()
        Try
            moPenaCnhED = Nothing
            lstExPenaCnhED = Nothing
            PopulaTela()
            LimparCampos(Controls)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the screen, builds a penalty object with PopulaED, and asks the service to find a
    ''' matching registered penalty or insert a new one. Returns Nothing when Valida fails; Valida
    ''' has already shown the warning by then. The service's answer is copied into a new instance of
    ''' TipoPenaCnhED so the caller gets its own type back.
    ''' </summary>
    Public Function ConsultaPenaCadastradaOuInclui(ByVal TipoPenaCnhED As System.Type, ByVal TipoExamePenaCnhED As System.Type, ByVal iCodTpProcPenl As Integer) As Object
        Dim oPenaCnhACNH As GpnPenaCnhWS.penaCnhED
        Dim oPenaCnhED As Object
        Dim oServico As GpnPenaCnhWS.GpnPenaCnhRNImplClient = Nothing
        Try

            If Not Valida() Then Return Nothing

            oServico = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            CGpnGen.gSubSetaDadosSessao(oServico)

            ' The late-bound result is assigned to a penaCnhED variable, so TipoPenaCnhED must be
            ' convertible to GpnPenaCnhWS.penaCnhED at runtime or the cast throws.
            oPenaCnhACNH = PopulaED(TipoPenaCnhED, TipoExamePenaCnhED)

            ' PopulaED may have copied the loaded record's number, but with its flag False the
            ' number is left out of the request, so the service matches on content and process
            ' type instead.
            oPenaCnhACNH.nroIntPenaCnhSpecified = False

            oPenaCnhACNH.codTpProcPenl = iCodTpProcPenl
            oPenaCnhACNH.codTpProcPenlSpecified = True
            oPenaCnhACNH = oServico.consultaCadastradaOuInclui(oPenaCnhACNH)

            oPenaCnhED = Activator.CreateInstance(TipoPenaCnhED)
            CFunGen.ClonarObjeto(oPenaCnhED, oPenaCnhACNH)

            Return oPenaCnhED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            CGpnGen.FechaCliente(oServico)
        End Try
    End Function

    ''' <summary>
    ''' Builds a new object of TipoPenaCnhED from the controls. Type 1 gives indSuspensao "S" and
    ''' indExames "N", type 2 gives "N" and "S", type 3 gives "S" and "S". Any other type value
    ''' returns Nothing before anything else is set. Suspension quantities are filled only for types
    ''' 1 and 3, and exam entries only for types 2 and 3. The two type fields and the list reset
    ''' must come first, because AddExameLista and the array creation read them. In design mode the
    ''' object stays blank apart from the copied number.
    ''' </summary>
    Public Function PopulaED(ByVal TipoPenaCnhED As System.Type, ByVal TipoExamePenaCnhED As System.Type) As Object
        Dim oPenaCnhED As Object
        Try
            moTipoPenaCnhED = TipoPenaCnhED
            moTipoExamePenaCnhED = TipoExamePenaCnhED
            ' Cleared so entries from an earlier build never carry over; for type 1 it stays
            ' Nothing and no exam array is attached.
            lstExPenaCnhED = Nothing

            oPenaCnhED = Activator.CreateInstance(TipoPenaCnhED)
            If Not CFunGen.DesignMode Then
                ' Suspensão
                With oPenaCnhED
                    If Val(prTipoPena.Value) = 1 Then
                        .indSuspensao = "S"
                        .indExames = "N"
                    ElseIf Val(prTipoPena.Value) = 2 Then ' Exames
                        .indExames = "S"
                        .indSuspensao = "N"
                    ElseIf Val(prTipoPena.Value) = 3 Then
                        .indSuspensao = "S"
                        .indExames = "S"
                    Else
                        Return Nothing
                    End If
                    ' Gives "N" when Determinado is checked or Indeterminado is unchecked, and "S"
                    ' only when Indeterminado is checked and Determinado is not. With neither
                    ' option checked, as after choosing type 2, the result is "N".
                    .indPrazoIndeterminado = IIf(optDeterminado.Checked Or optIndeterminado.Checked = False, "N", "S")

                    If prTipoPena.Value = 1 Or prTipoPena.Value = 3 Then
                        If optIndeterminado.Checked = False Then
                            ' Blank boxes are skipped, leaving that quantity's Specified flag
                            ' False; the box text is converted by late binding to the property's
                            ' type.
                            If prQtdAno.Text <> "" Then
                                .qtdAnoSuspensao = prQtdAno.Text
                                .qtdAnoSuspensaoSpecified = True
                            End If
                            If prQtdMes.Text <> "" Then
                                .qtdMesSuspensao = prQtdMes.Text
                                .qtdMesSuspensaoSpecified = True
                            End If
                            If prQtdDia.Text <> "" Then
                                .qtdDiaSuspensao = prQtdDia.Text
                                .qtdDiaSuspensaoSpecified = True
                            End If
                        End If
                    End If

                    ' Each checked item adds one entry with its stage code, the same codes
                    ' PopulaTela reads back. Exams are medical 1, psychological 10, theory 21, and
                    ' practical 51 for two wheels and 61 for four wheels. Recycling uses 31 for
                    ' Atualização or 41 for Reciclagem, and practical classes use 50 for two
                    ' wheels and 60 for four wheels. Exams carry their payment combo value and
                    ' zero hours. Classes and recycling carry the hour count kept in their label's
                    ' Tag and payment 0.
                    If prTipoPena.Value = 2 Or prTipoPena.Value = 3 Then ' Exames
                        lstExPenaCnhED = New List(Of Object)

                        If chkExMedico.Checked Then
                            AddExameLista(1, 0, oPenaCnhED, PrPagtoMedico.Value)
                        End If

                        If chkExPsico.Checked Then
                            AddExameLista(10, 0, oPenaCnhED, PrPagtoPsicologico.Value)
                        End If

                        If chkExTeorico.Checked Then
                            AddExameLista(21, 0, oPenaCnhED, PrPagtoTeorico.Value)
                        End If

                        If chkExPrat2R.Checked Then
                            AddExameLista(51, 0, oPenaCnhED, PrPagtoPratico2Rodas.Value)
                        End If

                        If chkExPrat4R.Checked Then
                            AddExameLista(61, 0, oPenaCnhED, PrPagtoPratico4Rodas.Value)
                        End If

                        ' Non-blank text means option 1 or 2 was chosen: value 1 adds stage 31 and
                        ' any other value adds 41. The Tag holds the hours set by MontaQTDAulas or
                        ' PopulaTela, and is 0 when the lookup found nothing.
                        If prReciclagem.Text <> "" Then
                            If prReciclagem.Value = 1 Then
                                AddExameLista(31, lblReciclagem.Tag, oPenaCnhED, 0)
                            Else
                                AddExameLista(41, lblReciclagem.Tag, oPenaCnhED, 0)
                            End If
                        End If

                        If chkAulaPrat2R.Checked Then
                            AddExameLista(50, lblAula2R.Tag, oPenaCnhED, 0)
                        End If

                        If chkAulaPrat4R.Checked Then
                            AddExameLista(60, lblAula4R.Tag, oPenaCnhED, 0)
                        End If

                    End If
                End With
            End If
            ' The array is created with the exam element type so the late-bound property accepts
            ' it. An empty list, such as type 2 with nothing checked, leaves examePenaCnhLista
            ' unset.
            If lstExPenaCnhED IsNot Nothing Then
                If lstExPenaCnhED.Count > 0 Then
                    oPenaCnhED.examePenaCnhLista = Array.CreateInstance(moTipoExamePenaCnhED, lstExPenaCnhED.Count)
                    For i = 0 To lstExPenaCnhED.Count - 1
                        oPenaCnhED.examePenaCnhLista(i) = lstExPenaCnhED(i)
                    Next
                End If
            End If
            ' Carries the loaded record's internal number so the built object refers to the same
            ' penalty; with no record loaded the number keeps its default and stays unflagged.
            If moPenaCnhED IsNot Nothing Then
                oPenaCnhED.nroIntPenaCnh = moPenaCnhED.nroIntPenaCnh
                oPenaCnhED.nroIntPenaCnhSpecified = moPenaCnhED.nroIntPenaCnhSpecified
            End If
            Return oPenaCnhED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Defaults to True. Setting it shows or hides all five exam payment combos together.
    ''' </summary>
    Private mbShowPagamentos As Boolean = True
    Public Property ShowPagamentos As Boolean
        Get
            Return mbShowPagamentos
        End Get
        Set(ByVal value As Boolean)
            Try
                mbShowPagamentos = value
                PrPagtoMedico.Visible = mbShowPagamentos
                PrPagtoPsicologico.Visible = mbShowPagamentos
                PrPagtoTeorico.Visible = mbShowPagamentos
                PrPagtoPratico2Rodas.Visible = mbShowPagamentos
                PrPagtoPratico4Rodas.Visible = mbShowPagamentos
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Private mbReadOnly As Boolean = False
    ''' <summary>
    ''' Bracketed because ReadOnly is a keyword. HabilitaComboBoxPagto checks it and leaves the
    ''' payment combos alone while it is True.
    ''' </summary>
    Public Property [ReadOnly] As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal value As Boolean)
            Try
                mbReadOnly = value
                If mbReadOnly Then
                    ' The Simple style is used while read-only and DropDownList while editable.
                    prTipoPena.DropDownStyle = ComboBoxStyle.Simple
                    prReciclagem.DropDownStyle = ComboBoxStyle.Simple
                Else
                    prTipoPena.DropDownStyle = ComboBoxStyle.DropDownList
                    prReciclagem.DropDownStyle = ComboBoxStyle.DropDownList
                End If
                prTipoPena.ReadOnly_ = mbReadOnly
                optDeterminado.Enabled = Not mbReadOnly
                optIndeterminado.Enabled = Not mbReadOnly
                prQtdAno.ReadOnly_ = mbReadOnly
                prQtdMes.ReadOnly_ = mbReadOnly
                prQtdDia.ReadOnly_ = mbReadOnly
                chkExMedico.Enabled = Not mbReadOnly
                chkExPsico.Enabled = Not mbReadOnly
                chkExTeorico.Enabled = Not mbReadOnly
                chkExPrat2R.Enabled = Not mbReadOnly
                chkExPrat4R.Enabled = Not mbReadOnly
                ' The payment combos are disabled on every set, whether read-only or not; only
                ' HabilitaComboBoxPagto enables one again, when its exam is checked while the
                ' control is editable.
                PrPagtoMedico.Enabled = False
                PrPagtoPsicologico.Enabled = False
                PrPagtoTeorico.Enabled = False
                PrPagtoPratico2Rodas.Enabled = False
                PrPagtoPratico4Rodas.Enabled = False
                prReciclagem.ReadOnly_ = mbReadOnly
                chkAulaPrat2R.Enabled = Not mbReadOnly
                chkAulaPrat4R.Enabled = Not mbReadOnly
                ' Read-only mode shows pnlPrazoD and hides pnlPrazoI, and editable mode does the
                ' reverse.
                pnlPrazoD.Visible = mbReadOnly
                pnlPrazoI.Visible = Not mbReadOnly
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The labels start blank, and the combos are filled only at runtime because PopulaCombos is
    ''' skipped in the designer.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Try

            lblReciclagem.Text = ""
            lblAula2R.Text = ""
            lblAula4R.Text = ""

            If Not CFunGen.DesignMode Then
                PopulaCombos()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each combo gets a blank first entry with value 0, followed by the options with their values
    ''' after the bar, and starts on the blank entry. Valida detects "nothing chosen" through that
    ''' entry's empty Text.
    ''' </summary>
    Private Sub PopulaCombos()
        Try
            'Tipo Pena
            prTipoPena.Clear()
            prTipoPena.AddItem("|0", -1)
            prTipoPena.AddItem("Suspensão|1", -1)
            prTipoPena.AddItem("Exames|2", -1)
            prTipoPena.AddItem("Suspensão/Exames|3", -1)
            prTipoPena.SelectedIndex = 0

            'Reciclagem
            prReciclagem.Clear()
            prReciclagem.AddItem("|0", -1)
            prReciclagem.AddItem("Atualização|1", -1)
            prReciclagem.AddItem("Reciclagem|2", -1)
            prReciclagem.SelectedIndex = 0

            PreencheCombosPagto(PrPagtoMedico)
            PreencheCombosPagto(PrPagtoPsicologico)
            PreencheCombosPagto(PrPagtoTeorico)
            PreencheCombosPagto(PrPagtoPratico2Rodas)
            PreencheCombosPagto(PrPagtoPratico4Rodas)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The values 1, 2 and 4 are the tpExigePagto codes that PopulaTela turns back into these same
    ''' texts. Index 1, "Exige Pagamento", is what HabilitaComboBoxPagto selects when
    ''' DefaultExigePagto is on.
    ''' </summary>
    Private Sub PreencheCombosPagto(ByVal pCombo As prCombo)
        pCombo.Clear()
        pCombo.AddItem("|0", -1)
        pCombo.AddItem("Exige Pagamento|1", -1)
        pCombo.AddItem("Isento|2", -1)
        pCombo.AddItem("Isento 1ª Vez|4", -1)
        pCombo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Paints moPenaCnhED onto the controls. The type comes from the two S/N flags; an N/N pair
    ''' leaves the type unselected. Suspension term fields are filled only when the suspension flag
    ''' is "S". Exam items found in the record are checked and set in bold. With no record, only the
    ''' type combo is deselected.
    ''' </summary>
    Private Sub PopulaTela()
        Try
            If moPenaCnhED IsNot Nothing Then
                ' Clears first because the loop below only sets items present in the record, so
                ' items from a previous record would otherwise stay checked.
                LimparCampos(Controls)
                If moPenaCnhED.indSuspensao = "S" And moPenaCnhED.indExames = "S" Then '3
                    prTipoPena.Value = 3
                ElseIf moPenaCnhED.indSuspensao = "S" And moPenaCnhED.indExames = "N" Then '1
                    prTipoPena.Value = 1
                ElseIf moPenaCnhED.indSuspensao = "N" And moPenaCnhED.indExames = "S" Then '2
                    prTipoPena.Value = 2
                End If

                ' Indeterminate terms blank the quantities and the description. Determinate terms
                ' show only non-zero parts: 0 years, 6 months and 0 days appears as a lone "6" in
                ' the month box.
                If moPenaCnhED.indSuspensao = "S" And moPenaCnhED.indPrazoIndeterminado = "S" Then
                    prQtdAno.Text = ""
                    prQtdMes.Text = ""
                    prQtdDia.Text = ""
                    lblPrazoPena.Text = ""
                    optIndeterminado.Checked = True
                ElseIf moPenaCnhED.indSuspensao = "S" And moPenaCnhED.indPrazoIndeterminado = "N" Then
                    optDeterminado.Checked = True
                    prQtdAno.Text = IIf(moPenaCnhED.qtdAnoSuspensao > 0, moPenaCnhED.qtdAnoSuspensao.ToString, "")
                    prQtdMes.Text = IIf(moPenaCnhED.qtdMesSuspensao > 0, moPenaCnhED.qtdMesSuspensao.ToString, "")
                    prQtdDia.Text = IIf(moPenaCnhED.qtdDiaSuspensao > 0, moPenaCnhED.qtdDiaSuspensao.ToString, "")
                    lblPrazoPena.Text = DescricaoPrazoPenaCNH(moPenaCnhED)
                End If
                If moPenaCnhED.indExames = "S" Then
                    If moPenaCnhED.examePenaCnhLista IsNot Nothing Then
                        Dim i, licTpPagto As Integer
                        Dim SdsTpPagto As String
                        Dim oItem

                        For i = 0 To moPenaCnhED.examePenaCnhLista.Length - 1
                            ' Translates the payment code into combo text because the combos are
                            ' positioned with IndexOfText; any code other than 1, 2 or 4 maps to
                            ' an empty text.
                            licTpPagto = moPenaCnhED.examePenaCnhLista(i).tpExigePagto
                            If licTpPagto = 1 Then
                                SdsTpPagto = "Exige Pagamento"
                            ElseIf licTpPagto = 2 Then
                                SdsTpPagto = "Isento"
                            ElseIf licTpPagto = 4 Then
                                SdsTpPagto = "Isento 1ª Vez"
                            Else
                                SdsTpPagto = ""
                            End If
                            oItem = moPenaCnhED.examePenaCnhLista(i).codEtapaKgid602
                            If oItem = 1 Then ' Exame médico
                                chkExMedico.Font = New Font(chkExMedico.Font.FontFamily, chkExMedico.Font.Size, FontStyle.Bold)
                                ' Checking fires chkExMedico_CheckedChanged, which resets the
                                ' payment combo through HabilitaComboBoxPagto, so the record's
                                ' payment must be selected after Checked is set; the same order
                                ' holds for the other exams.
                                chkExMedico.Checked = True
                                PrPagtoMedico.SelectedIndex = PrPagtoMedico.IndexOfText(SdsTpPagto)

                            ElseIf oItem = 10 Then  'Exame psicologico
                                chkExPsico.Font = New Font(chkExPsico.Font.FontFamily, chkExPsico.Font.Size, FontStyle.Bold)
                                chkExPsico.Checked = True
                                PrPagtoPsicologico.SelectedIndex = PrPagtoPsicologico.IndexOfText(SdsTpPagto)

                            ElseIf oItem = 21 Then 'Exame teórico
                                chkExTeorico.Font = New Font(chkExTeorico.Font.FontFamily, chkExTeorico.Font.Size, FontStyle.Bold)
                                chkExTeorico.Checked = True
                                PrPagtoTeorico.SelectedIndex = PrPagtoTeorico.IndexOfText(SdsTpPagto)

                            ElseIf oItem = 51 Then 'Exame prático 2 rodas
                                chkExPrat2R.Font = New Font(chkExPrat2R.Font.FontFamily, chkExPrat2R.Font.Size, FontStyle.Bold)
                                chkExPrat2R.Checked = True
                                PrPagtoPratico2Rodas.SelectedIndex = PrPagtoPratico2Rodas.IndexOfText(SdsTpPagto)

                            ElseIf oItem = 61 Then 'Exame prático 4 rodas
                                chkExPrat4R.Font = New Font(chkExPrat4R.Font.FontFamily, chkExPrat4R.Font.Size, FontStyle.Bold)
                                chkExPrat4R.Checked = True
                                PrPagtoPratico4Rodas.SelectedIndex = PrPagtoPratico4Rodas.IndexOfText(SdsTpPagto)

                            ElseIf oItem = 31 Then 'Reciclagem
                                ' Changing the index fires prReciclagem_SelectedvalueChanged,
                                ' which fetches today's hours from the service. The next two lines
                                ' then replace that with the record's own qtdAula, for example "1
                                ' h/aula" for 1 or "2 h/aulas" for 2.
                                prReciclagem.SelectedIndex = 1
                                lblReciclagem.Text = moPenaCnhED.examePenaCnhLista(i).qtdAula & " h/aula" & IIf(moPenaCnhED.examePenaCnhLista(i).qtdAula > 1, "s", "")
                                lblReciclagem.Tag = moPenaCnhED.examePenaCnhLista(i).qtdAula

                            ElseIf oItem = 41 Then
                                prReciclagem.SelectedIndex = 2
                                lblReciclagem.Text = moPenaCnhED.examePenaCnhLista(i).qtdAula & " h/aula" & IIf(moPenaCnhED.examePenaCnhLista(i).qtdAula > 1, "s", "")
                                lblReciclagem.Tag = moPenaCnhED.examePenaCnhLista(i).qtdAula

                            ElseIf oItem = 50 Then 'Aula prática 2 rodas
                                chkAulaPrat2R.Font = New Font(chkAulaPrat2R.Font.FontFamily, chkAulaPrat2R.Font.Size, FontStyle.Bold)
                                ' Checking fires chkAulaPrat2R_CheckedChanged, so the hour label
                                ' shows the service's current count rather than any qtdAula stored
                                ' in the record; the same applies to the four-wheel class.
                                chkAulaPrat2R.Checked = True

                            ElseIf oItem = 60 Then 'Aula prática 4 rodas
                                chkAulaPrat4R.Font = New Font(chkAulaPrat4R.Font.FontFamily, chkAulaPrat4R.Font.Size, FontStyle.Bold)
                                chkAulaPrat4R.Checked = True
                            End If
                        Next
                    End If
                End If
            Else
                prTipoPena.SelectedIndex = -1  ' Atribui -1 para não disparar o evento Selected Index Change
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Creates one exam entry of the recorded exam type and appends it to lstExPenaCnhED, so
    ''' PopulaED must have set both first. Stage and hours are always flagged Specified, so zero
    ''' hours are sent explicitly. Payment is flagged only when non-zero, because If on an Integer
    ''' is True for any non-zero value: classes pass 0 and send no payment, while 4 is sent.
    ''' </summary>
    Private Sub AddExameLista(ByVal iCodEtapaKgid602 As Integer, ByVal shQtdAula As Short, ByVal oPenaCnhED As Object, ByVal iTpExigePago As Integer)
        Dim oExPenaED
        Try
            oExPenaED = Activator.CreateInstance(moTipoExamePenaCnhED)

            With oExPenaED
                .codEtapaKgid602 = iCodEtapaKgid602
                .codEtapaKgid602Specified = True

                .qtdAula = shQtdAula
                .qtdAulaSpecified = True

                .tpExigePagto = iTpExigePago
                If iTpExigePago Then .tpExigePagtoSpecified = True
            End With

            lstExPenaCnhED.Add(oExPenaED)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns at the first failed check after showing its message through Aviso. The checks are: a
    ''' type must be chosen; types 1 and 3 need a term option and, unless only Indeterminado is set,
    ''' a non-zero year, month or day; types 2 and 3 need at least one exam, class or recycling.
    ''' Finally, every checked exam needs a payment.
    ''' </summary>
    Public Function Valida() As Boolean
        Try
            If prTipoPena.Text = "" Then
                goGeral.FunGen.Aviso("Pena deve ser informada.", prTipoPena)
                Return False
            End If

            If prTipoPena.Value = 1 Or prTipoPena.Value = 3 Then
                If optDeterminado.Checked = False And optIndeterminado.Checked = False Then
                    goGeral.FunGen.Aviso("Prazo Suspensão deve ser informado.", gbxSuspensao)
                    Return False
                ElseIf optIndeterminado.Checked = False Or optDeterminado.Checked = True Then
                    ' Val of blank text is 0, so year "0", blank month and blank day all count as
                    ' missing and fail.
                    If Val(prQtdAno.Text) = 0 And Val(prQtdMes.Text) = 0 And Val(prQtdDia.Text) = 0 Then
                        goGeral.FunGen.Aviso("Quantidade deve ser informada.", prQtdAno)
                        Return False
                    End If
                End If
            End If

            If prTipoPena.Value = 2 Or prTipoPena.Value = 3 Then      '  Se for selecionado Exame, Aula ou reciclagem
                If chkExMedico.Checked = False And chkExPrat2R.Checked = False And _
                                chkExPrat4R.Checked = False And chkExPsico.Checked = False And _
                                    chkExTeorico.Checked = False And chkAulaPrat2R.Checked = False And _
                                            chkAulaPrat4R.Checked = False And prReciclagem.Text = "" Then
                    goGeral.FunGen.Aviso("Exame, Aula ou Reciclagem deve ser informada.", gbxAula)
                    Return False
                End If
            End If

            ' This runs for every type; unchecked exams always pass, and a checked exam fails
            ' while its combo sits on the blank entry.
            If (chkExMedico.Checked = True And PrPagtoMedico.Text = "") Or _
            (chkExPsico.Checked = True And PrPagtoPsicologico.Text = "") Or _
            (chkExTeorico.Checked = True And PrPagtoTeorico.Text = "") Or _
            (chkExPrat2R.Checked = True And PrPagtoPratico2Rodas.Text = "") Or _
            (chkExPrat4R.Checked = True And PrPagtoPratico4Rodas.Text = "") Then
                goGeral.FunGen.Aviso("Informar o pagamento do exame.", Nothing)
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#Region "Eventos"
    ''' <summary>
    ''' Type 1 shows only the suspension box. Type 2 clears both term options and moves the exam box
    ''' up into the suspension box's place. Type 3 stacks the exam box 5 pixels below the suspension
    ''' box. Anything else hides both boxes and clears the options. The height is the type box plus
    ''' the visible boxes plus 50. Errors are reported through TrataErro rather than rethrown,
    ''' because this runs as an event handler.
    ''' </summary>
    Private Sub prTipoPena_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTipoPena.SelectedValueChanged
        Try
            If Not CFunGen.DesignMode Then
                If prTipoPena.Value = 1 Then
                    gbxSuspensao.Visible = True
                    gbxExameAula.Visible = False
                    Me.Height = gbxTipoPena.Height + gbxSuspensao.Height + 50

                ElseIf prTipoPena.Value = 2 Then
                    ' Clearing both options makes PopulaED write indPrazoIndeterminado "N" and
                    ' keeps Valida from checking the term for type 2.
                    optDeterminado.Checked = False
                    optIndeterminado.Checked = False
                    gbxExameAula.Visible = True
                    gbxSuspensao.Visible = False
                    gbxExameAula.Top = (gbxSuspensao.Top)
                    Me.Height = gbxTipoPena.Height + gbxExameAula.Height + 50

                ElseIf prTipoPena.Value = 3 Then
                    gbxExameAula.Visible = True
                    gbxSuspensao.Visible = True
                    gbxExameAula.Top = gbxSuspensao.Top + gbxSuspensao.Height + 5
                    Me.Height = gbxTipoPena.Height + gbxExameAula.Height + gbxSuspensao.Height + 50
                Else
                    optDeterminado.Checked = False
                    optIndeterminado.Checked = False
                    gbxSuspensao.Visible = False
                    gbxExameAula.Visible = False
                    Me.Height = gbxTipoPena.Height + 50
                End If

                RaiseEvent TipoPenaChange(Me, New EventArgs)
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checking fetches the two-wheel class hours (stage 50) and places the label just right of the
    ''' checkbox. Unchecking blanks the label and resets its Tag to 0.
    ''' </summary>
    Private Sub chkAulaPrat2R_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAulaPrat2R.CheckedChanged
        Try
            If chkAulaPrat2R.Checked = True Then
                MontaQTDAulas(50, lblAula2R)
                lblAula2R.Left = chkAulaPrat2R.Left + chkAulaPrat2R.Width
            Else
                lblAula2R.Text = ""
                lblAula2R.Tag = 0
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the two-wheel handler, using stage 60 and lblAula4R.
    ''' </summary>
    Private Sub chkAulaPrat4R_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAulaPrat4R.CheckedChanged
        Try
            If chkAulaPrat4R.Checked = True Then
                MontaQTDAulas(60, lblAula4R)
                lblAula4R.Left = chkAulaPrat4R.Left + chkAulaPrat4R.Width
            Else
                lblAula4R.Text = ""
                lblAula4R.Tag = 0
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Blank text clears the hours. Value 1 looks up stage 31 and any other value stage 41, and the
    ''' label sits 3 pixels right of the combo.
    ''' </summary>
    Private Sub prReciclagem_SelectedvalueChanged(sender As System.Object, e As System.EventArgs) Handles prReciclagem.SelectedValueChanged
        Try
            If prReciclagem.Text <> "" Then
                If prReciclagem.Value = 1 Then
                    MontaQTDAulas(31, lblReciclagem)
                Else
                    MontaQTDAulas(41, lblReciclagem)
                End If
                lblReciclagem.Left = prReciclagem.Left + prReciclagem.Width + 3

            Else
                lblReciclagem.Text = ""
                lblReciclagem.Tag = 0
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the service for the class hours of a stage as of today, with the date sent as an
    ''' integer in yyyyMMdd form. The label is blanked and its Tag zeroed first, so a Nothing answer
    ''' leaves it empty with Tag 0. The Tag keeps the raw count that PopulaED later passes to
    ''' AddExameLista.
    ''' </summary>
    Private Sub MontaQTDAulas(ByVal iCodEtapaKgid602 As Integer, ByRef oLabel As Label)
        Dim oExamePenaED As GpnPenaCnhWS.examePenaCnhED
        Dim oPenaCnhServico As GpnPenaCnhWS.GpnPenaCnhRNImplClient = Nothing

        Try
            oLabel.Text = ""
            oLabel.Tag = 0

            oPenaCnhServico = New GpnPenaCnhWS.GpnPenaCnhRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            CGpnGen.gSubSetaDadosSessao(oPenaCnhServico)
            oExamePenaED = New GpnPenaCnhWS.examePenaCnhED
            oExamePenaED.codEtapaKgid602 = iCodEtapaKgid602
            oExamePenaED.codEtapaKgid602Specified = True
            oExamePenaED.samdDataSistema = CInt(Today.ToString("yyyyMMdd"))
            oExamePenaED.samdDataSistemaSpecified = True

            oExamePenaED = oPenaCnhServico.consultaQuantidadeAulasHAB(oExamePenaED)
            If Not oExamePenaED Is Nothing Then
                oLabel.Text = CStr(oExamePenaED.qtdAula) & " h/aula" & IIf(oExamePenaED.qtdAula > 1, "s", "")
                oLabel.Tag = oExamePenaED.qtdAula
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            CGpnGen.FechaCliente(oPenaCnhServico)
        End Try
    End Sub

    ''' <summary>
    ''' Both term radio buttons call HabilitaCamposPrazo on check and on uncheck, so the quantity
    ''' boxes follow whichever option is active.
    ''' </summary>
    Private Sub optDeterminado_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optDeterminado.CheckedChanged
        Try
            HabilitaCamposPrazo()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub optIndeterminado_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optIndeterminado.CheckedChanged
        Try
            HabilitaCamposPrazo()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the boxes' ReadOnly, which is separate from the ReadOnly_ used by the [ReadOnly]
    ''' property. Because = binds tighter than And, a box becomes ReadOnly only when Determinado is
    ''' unchecked and the control is editable. The length limits are 3 digits for years and months
    ''' and 4 for days.
    ''' </summary>
    Private Sub HabilitaCamposPrazo()
        Try
            prQtdAno.ReadOnly = optDeterminado.Checked = False And Not mbReadOnly
            prQtdMes.ReadOnly = optDeterminado.Checked = False And Not mbReadOnly
            prQtdDia.ReadOnly = optDeterminado.Checked = False And Not mbReadOnly
            prQtdAno.MaxLenght = 3
            prQtdMes.MaxLenght = 3
            prQtdDia.MaxLenght = 4
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets editable controls, descending only into GroupBox children, so controls inside other
    ''' containers are not reached. Fonts go back to Regular, undoing PopulaTela's bold. Unchecking
    ''' boxes fires their CheckedChanged handlers, which also reset payment combos and hour labels.
    ''' </summary>
    Private Sub LimparCampos(ByVal controles As System.Windows.Forms.Control.ControlCollection)
        Dim cont As Windows.Forms.Control
        Try
            For Each cont In controles
                If TypeOf (cont) Is Windows.Forms.GroupBox Then
                    Dim gbx As GroupBox = CType(cont, GroupBox)
                    LimparCampos(gbx.Controls)
                ElseIf TypeOf (cont) Is JalsaRia.prCombo Then
                    Dim oComboBox As JalsaRia.prCombo = CType(cont, JalsaRia.prCombo)
                    oComboBox.SelectedIndex = -1
                    oComboBox.Font = New Font(oComboBox.Font.FontFamily, oComboBox.Font.Size, FontStyle.Regular)
                ElseIf TypeOf (cont) Is CheckBox Then
                    Dim ockbx As CheckBox = CType(cont, CheckBox)
                    ockbx.Checked = False
                    ockbx.Font = New Font(ockbx.Font.FontFamily, ockbx.Font.Size, FontStyle.Regular)
                ElseIf TypeOf (cont) Is RadioButton Then
                    Dim orbtn As RadioButton = CType(cont, RadioButton)
                    orbtn.Checked = False
                    orbtn.Font = New Font(orbtn.Font.FontFamily, orbtn.Font.Size, FontStyle.Regular)
                ElseIf TypeOf (cont) Is TextBox Then
                    Dim otxt As TextBox = CType(cont, TextBox)
                    otxt.Text = String.Empty
                    otxt.Font = New Font(otxt.Font.FontFamily, otxt.Font.Size, FontStyle.Regular)
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only acts when the control is editable. A checked exam gets "Exige Pagamento" when
    ''' DefaultExigePagto is on and the blank entry otherwise, and an unchecked exam always gets the
    ''' blank entry. The combo is enabled only while its exam is checked.
    ''' </summary>
    Private Sub HabilitaComboBoxPagto(ByVal pHabilitar As Boolean, ByVal pCheckBox As CheckBox, ByVal pComboBox As prCombo)
        If Not Me.ReadOnly Then
            If mbExigePagto And pHabilitar Then
                pComboBox.SelectedIndex = 1
            Else
                pComboBox.SelectedIndex = 0
            End If
            pComboBox.Enabled = pHabilitar
        End If
    End Sub

    Private Sub chkExMedico_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExMedico.CheckedChanged
        HabilitaComboBoxPagto(chkExMedico.Checked, chkExMedico, PrPagtoMedico)
    End Sub

    Private Sub chkExPsico_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExPsico.CheckedChanged
        HabilitaComboBoxPagto(chkExPsico.Checked, chkExPsico, PrPagtoPsicologico)
    End Sub

    Private Sub chkExTeorico_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExTeorico.CheckedChanged
        HabilitaComboBoxPagto(chkExTeorico.Checked, chkExTeorico, PrPagtoTeorico)
    End Sub

    Private Sub chkExPrat2R_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExPrat2R.CheckedChanged
        HabilitaComboBoxPagto(chkExPrat2R.Checked, chkExPrat2R, PrPagtoPratico2Rodas)
    End Sub

    Private Sub chkExPrat4R_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkExPrat4R.CheckedChanged
        HabilitaComboBoxPagto(chkExPrat4R.Checked, chkExPrat4R, PrPagtoPratico4Rodas)
    End Sub

    ''' <summary>
    ''' Starts False, so a newly checked exam gets a blank payment that Valida rejects until the
    ''' user picks one.
    ''' </summary>
    Private mbExigePagto As Boolean
    Public Property DefaultExigePagto As Boolean
        Get
            Return mbExigePagto
        End Get
        Set(ByVal value As Boolean)
            mbExigePagto = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Written only by Refresh, from its optional category argument.
    ''' </summary>
    Private msCategoria As String = ""
End Class
