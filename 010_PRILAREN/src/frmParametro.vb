' Shows a dialog for adding, editing or viewing one parameter value tied to a given
' process-penalty event, and saves it through the GpnParametro web service. CarregaForm receives
' the value and the mode ("I", "A" or "D"), fills the header labels and either loads the
' active-parameter list (add) or shows the existing value (edit, details), then shows the form.
' Picking a parameter configures the value field's format, and the OK handler validates the
' screen, sends the add or change, re-reads the saved value and sets the success flag. CarregaForm
' returns that flag and, on success, hands the re-read value back to the caller.
Imports JalsaRia
Imports ZALVORO.GpnParametroWS
Imports ZALVORO.GpnTipoProcessoPenalidadeEventoWS
Imports ZALVORO

Public Class frmParametro

    ''' <summary>
    ''' Mode chosen by CarregaForm: "I" adds, "A" edits, "D" only shows details; the OK handler
    ''' branches on it.
    ''' </summary>
    Private msFuncao As String = ""
    Private moTppEventoED As tipoProcessoPenalidadeEventoED
    ''' <summary>
    ''' Working copy of the value. The OK handler replaces it with the object built by ValidaTela
    ''' and then with the object re-read from the service.
    ''' </summary>
    Private moValorParED As New valorParametroED
    ''' <summary>
    ''' Set only after a successful add or change, so closing the form any other way leaves
    ''' CarregaForm returning False.
    ''' </summary>
    Private mbOK As Boolean = False
    ''' <summary>
    ''' Key of the value being edited, captured at load. ValidaTela builds a new object without it,
    ''' so the OK handler copies it back before an update.
    ''' </summary>
    Private miNroIntValorParametro As Integer = 0

    ''' <summary>
    ''' Caller's value is replaced only when the save succeeded. In details mode the reference is
    ''' left as it was.
    ''' </summary>
    Public Function CarregaForm(ByRef oValorParED As valorParametroED, ByVal oTppEventoED As tipoProcessoPenalidadeEventoED, ByVal sFuncao As String) As Boolean
        Try
            CFunGen.ClonarObjeto(moValorParED, oValorParED)
            moTppEventoED = oTppEventoED

            With moTppEventoED
                prTpProcPenalidade.Text = .tipoProcessoPenalidadeED.codTpProcPenl & " - " & .tipoProcessoPenalidadeED.descricao
                prEvento.Text = .codEvento & " - " & .eventoED.descricao
                prEtapa.Text = .eventoED.codEtapa & " - " & .eventoED.etapaED.descricao
            End With

            If moValorParED IsNot Nothing Then
                miNroIntValorParametro = moValorParED.nroIntValorParametro
            End If

            msFuncao = sFuncao

            ' These fields are always derived from the selected parameter or set by the service,
            ' so no mode lets the user type in them.
            prDescricao.ReadOnly = True
            prFormato.ReadOnly = True
            prIndAtuCli.ReadOnly = True
            prFinalVig.ReadOnly = True

            ' Each mode locks the fields it must not change. In edit mode, name and start of
            ' validity are fixed, so only the value can change.
            Select Case msFuncao
                Case "I"
                    'Inclusao
                    MontaComboParametro()

                    Me.Text = "Novo Parâmetro"
                    prUltimaAlteracao.Visible = False
                    prOperador.Visible = False

                    Call goGeral.ShowForm(Me, True)

                    If mbOK Then
                        oValorParED = moValorParED
                    End If

                Case "A"
                    'Alteracao
                    Me.Text = "Editar Parâmetro"
                    ' Locked because ValidaTela reads the start date only in add mode and the
                    ' update reuses the stored key.
                    prNome.ReadOnly = True
                    prInicioVig.ReadOnly = True

                    MontaTela()

                    Call goGeral.ShowForm(Me, True)

                    If mbOK Then
                        oValorParED = moValorParED
                    End If

                Case "D"
                    'Detalhes
                    Me.Text = "Detalhes do Parâmetro"
                    ' The OK button doubles as a close button here, matching the early exit in the
                    ' OK handler.
                    prOk.OKText = "Fechar"
                    prNome.ReadOnly = True
                    prValor.ReadOnly = True
                    prInicioVig.ReadOnly = True

                    MontaTela()

                    Call goGeral.ShowForm(Me, False)
                    Me.WindowState = FormWindowState.Normal
            End Select

            ' After a modal show, this reflects whether the OK handler saved; otherwise it stays
            ' False.
            Return mbOK

        Catch oExcept As Exception
            Throw New Exception(oExcept.Message, oExcept)
        End Try
    End Function

    ''' <summary>
    ''' Fills the screen from the stored value in edit and details modes. The combo gets only this
    ''' value's parameter, so no other parameter can be picked.
    ''' </summary>
    Private Sub MontaTela()
        Try
            Dim voValorParED As valorParametroED

            voValorParED = moValorParED

            With voValorParED
                ' Selecting index 0 runs prNome_SelectedIndexChanged, which sets the value mask
                ' and clears prValor. The value is therefore written only after this.
                prNome.AddItem(.parametroED, -1)
                prNome.SelectedIndex = 0

                ' Only the field matching the parameter's format is shown; the other value fields
                ' are ignored.
                Select Case .parametroED.tpFormato
                    Case tipoFormato.Data
                        prValor.Text = CStr(.valorDth)
                    Case tipoFormato.Numerico
                        prValor.Text = CStr(.valorNum)
                    Case tipoFormato.Texto
                        prValor.Text = .valorTxt
                End Select

                prInicioVig.Text = CStr(.dthInicioVigencia)

                ' Year 1 is the default date value, read here as no end of validity, so the field
                ' is left blank.
                If .dthFinalVigencia.Year.Equals(1) = False Then
                    prFinalVig.Text = CStr(.dthFinalVigencia)
                End If

                prOperador.Text = .controlePropriedades.ctrOrgAtu & "/" & CStr(.controlePropriedades.ctrUsuAtu)
                prUltimaAlteracao.Text = CStr(.controlePropriedades.ctrDthAtu)
            End With

            voValorParED = Nothing
        Catch oExcept As Exception
            Throw New Exception(oExcept.Message, oExcept)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the description, the client-update flag and the format label from the chosen
    ''' parameter. It clears and reshapes the value field to that format, and errors are reported
    ''' instead of thrown.
    ''' </summary>
    Private Sub prNome_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prNome.SelectedIndexChanged
        Try
            Dim voParametro As parametroED

            voParametro = CType(prNome.SelectedItem, parametroED)

            With voParametro
                prDescricao.Text = .descricao
                ' "S" shows as Sim; any other flag, including an empty one, shows as Não.
                prIndAtuCli.Text = CStr(IIf(.indAtualizacaoCliente = "S", "Sim", "Não"))

                prValor.Text = ""
                ' Character filtering is off by default and turned back on only for text
                ' parameters.
                prValor.UsarAceitosNaoAceitos = False

                Select Case .tpFormato
                    Case tipoFormato.Data
                        prFormato.Text = "Data"
                        prValor.ComMascara = True
                        prValor.Mask = "00/00/0000"
                        prValor.Width = 145

                    Case tipoFormato.Numerico
                        prFormato.Text = "Numérico"
                        prValor.ComMascara = False
                        prValor.Tipo = prTextBase.enTipo.Numerico
                        ' Numeric values are limited to three characters, so ValidaTela's CInt
                        ' gets at most three digits.
                        prValor.MaxLenght = 3
                        prValor.Width = 100

                    Case tipoFormato.Texto
                        prFormato.Text = "Texto"
                        prValor.ComMascara = False
                        prValor.Tipo = prTextBase.enTipo.Alfanumerico
                        prValor.MaxLenght = 50
                        prValor.UsarAceitosNaoAceitos = True
                        ' The apostrophe and double-quote characters are listed as not accepted
                        ' for text values.
                        prValor.TabelaNaoAceitos = "'"""
                        prValor.Width = 545
                        prValor.AceitaAcentos = True
                End Select
            End With

            voParametro = Nothing

        Catch oExcess As Exception
            Call CFunGen.TrataErro(oExcess)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the value from the screen, attaches the event key and, in edit mode, the stored value
    ''' key. It then adds or changes the value on the service and re-reads it. Any failure is
    ''' reported and leaves the form open with the flag unchanged.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Dim EntidadeUsuario As GpnParametroWS.GpnParametroRNImplClient = Nothing
        Try
            ' In details mode OK reads "Fechar": it only closes, with nothing to validate or save.
            If msFuncao = "D" Then
                Me.Close()
                Exit Sub
            End If

            ' Nothing means a validation message was shown; the form stays open for correction.
            moValorParED = ValidaTela()

            If Not moValorParED Is Nothing Then
                moValorParED.nroIntTpProcEve = moTppEventoED.nroIntTpProcEve
                moValorParED.nroIntTpProcEveSpecified = True

                If msFuncao = "A" Then
                    moValorParED.nroIntValorParametro = miNroIntValorParametro
                    moValorParED.nroIntValorParametroSpecified = True
                End If

                ' A new service client is made per save and passed to FechaCliente in the Finally
                ' block.
                EntidadeUsuario = New GpnParametroWS.GpnParametroRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnParametro"))

                CGpnGen.gSubSetaDadosSessao(EntidadeUsuario)

                If msFuncao = "I" Then
                    moValorParED = EntidadeUsuario.incluiValorParametro(moValorParED)

                    goGeral.FunGen.Aviso("Parâmetro incluido com sucesso.", Nothing)

                    'POG: para prevenir problema de serialização no processamento do WS'
                    moValorParED = EntidadeUsuario.consultaValorParametro(moValorParED)

                ElseIf msFuncao = "A" Then
                    EntidadeUsuario.alteraValorParametro(moValorParED)

                    goGeral.FunGen.Aviso("Parâmetro alterado com sucesso.", Nothing)

                    'POG: para prevenir problema de serialização no processamento do WS'
                    moValorParED = EntidadeUsuario.consultaValorParametro(moValorParED)
                End If

                ' Set only after the service calls returned without error, which is what
                ' CarregaForm reports back.
                mbOK = True

                Me.Close()
            End If

        Catch oExcess As Exception
            CFunGen.TrataErro(oExcess)
        Finally
            CGpnGen.FechaCliente(EntidadeUsuario)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new value object, or Nothing after showing a message on the first failing check.
    ''' The checks run in order: parameter chosen, value not blank, value valid for its format, and,
    ''' in add mode only, start of validity.
    ''' </summary>
    Private Function ValidaTela() As valorParametroED
        Try
            ValidaTela = New valorParametroED
            With ValidaTela
                If prNome.SelectedIndex < 0 Then
                    Call goGeral.FunGen.Aviso("Nome deve ser informado.", prNome)
                    Return Nothing
                Else
                    ' prNome.Value comes from the ValueMember set in MontaComboParametro, so it is
                    ' the parameter's key.
                    .nroIntParametro = CInt(prNome.Value)
                    .nroIntParametroSpecified = True
                End If

                If prValor.Text.Trim = "" Then
                    Call goGeral.FunGen.Aviso("Valor deve ser informado.", prValor)
                    Return Nothing
                End If

                With CType(prNome.SelectedItem, parametroED)
                    ' A date value must parse, be exactly 10 characters long as the 00/00/0000
                    ' mask gives, and be later than today. Today's date is rejected, and tomorrow
                    ' passes.
                    If .tpFormato = tipoFormato.Data Then
                        If Not IsDate(prValor.TextMask.Trim) Then
                            Call goGeral.FunGen.Aviso("Valor deve ser válido.", prValor)
                            Return Nothing
                        End If

                        If prValor.TextMask.Length <> 10 Then
                            Call goGeral.FunGen.Aviso("Valor deve ser válido.", prValor)
                            Return Nothing
                        End If

                        If CDate(prValor.TextMask.Trim) <= Date.Today Then
                            Call goGeral.FunGen.Aviso("Valor deve ser maior que a data atual.", prValor)
                            Return Nothing
                        End If

                        ValidaTela.valorDth = CDate(prValor.TextMask.Trim)
                        ValidaTela.valorDthSpecified = True

                    ElseIf .tpFormato = tipoFormato.Numerico Then
                        If Not IsNumeric(prValor.Text.Trim) Then
                            Call goGeral.FunGen.Aviso("Valor inválido para o formato selecionado.", prFormato)
                            Return Nothing
                        End If

                        ' The Numerico type and the three-character limit keep the text short
                        ' before CInt converts it.
                        ValidaTela.valorNum = CInt(prValor.Text.Trim)
                        ValidaTela.valorNumSpecified = True


                    ElseIf .tpFormato = tipoFormato.Texto Then
                        ValidaTela.valorTxt = prValor.Text.Trim

                    Else
                        Call goGeral.FunGen.Aviso("Formato inválido.", prFormato)
                        Return Nothing
                    End If
                End With


                ' Start of validity is checked only when adding, and it follows the same date
                ' rules as a date value. In edit mode it is left unset on the new object.
                If msFuncao = "I" Then
                    If Not IsDate(prInicioVig.TextMask.Trim) Then
                        Call goGeral.FunGen.Aviso("Início de Vigência deve ser válido.", prInicioVig)
                        Return Nothing
                    End If

                    If prInicioVig.TextMask.Length <> 10 Then
                        Call goGeral.FunGen.Aviso("Início de Vigência deve ser válido.", prInicioVig)
                        Return Nothing
                    End If

                    If CDate(prInicioVig.TextMask.Trim) <= Date.Today Then
                        Call goGeral.FunGen.Aviso("Início de Vigência deve ser maior que a data atual.", prInicioVig)
                        Return Nothing
                    End If

                    .dthInicioVigencia = CDate(prInicioVig.TextMask.Trim)
                    .dthInicioVigenciaSpecified = True
                End If
            End With

        Catch oExcept As Exception
            Throw New Exception(oExcept.Message, oExcept)
        End Try
    End Function

    ''' <summary>
    ''' Loads the active parameters, those with indAtivo "S", sorted by name ascending, into the
    ''' name combo for add mode. A null or empty result raises an error, which CarregaForm rethrows
    ''' before the form is shown.
    ''' </summary>
    Private Sub MontaComboParametro()
        Dim EntidadeParametro As GpnParametroWS.GpnParametroRNImplClient = Nothing
        Try
            Dim voParametroED As parametroED
            Dim voAux As parametroED()
            Dim voPpLista As GpnParametroWS.propriedadesLista
            EntidadeParametro = New GpnParametroWS.GpnParametroRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnParametro"))

            CGpnGen.gSubSetaDadosSessao(EntidadeParametro)

            voPpLista = New GpnParametroWS.propriedadesLista()
            ' A single sort entry: ordenacao gets one slot, at index 0.
            ReDim voPpLista.ordenacao(0)
            voPpLista.ordenacao(0) = New GpnParametroWS.ordem()
            voPpLista.ordenacao(0).propriedade = "nome"
            voPpLista.ordenacao(0).crescente = True

            voParametroED = New parametroED
            voParametroED.indAtivo = "S"
            voAux = EntidadeParametro.lista(voParametroED, voPpLista)

            ' Both empty and null results stop the add, because the form would have nothing to
            ' choose from.
            If Not voAux Is Nothing Then
                If voAux.Length > 0 Then
                    prNome.AddItem(voAux)
                    prNome.DisplayMember = "nome"
                    prNome.ValueMember = "nroIntParametro"
                Else
                    Throw New Exception("A consulta de parâmetros ativos retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A consulta de parâmetros ativos retornou nula.")
            End If
        Catch oExcept As Exception
            ' Errors are rethrown to CarregaForm, and the client is still passed to FechaCliente.
            Throw New Exception(oExcept.Message, oExcept)
        Finally
            CGpnGen.FechaCliente(EntidadeParametro)
        End Try
    End Sub

End Class
