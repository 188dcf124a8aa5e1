' Shows one driver's record in a user control and offers buttons that open related screens for the
' same driver. The constructor overloads chain into the one that builds the screen: it copies the
' condutorGpnED fields into labels, formats dates and addresses, and then sets each button's
' visibility from permission checks and the query-only flag. The longer overloads store the
' penalty-process code afterwards, for use by the click handlers. Most handlers look up a named
' automodule through goGeral and call a late-bound method on its CEspecifica, warning the user
' when the module cannot be loaded. Exceptions in the constructor and the handlers end in
' TrataErro.
Imports ZALVORO
Imports ZALVORO.Enums
Imports ZALVORO.GpnCondutorWS

Public Class ucConsultaCondutor

  ''' <summary>
  ''' The driver given to the constructor. Every click handler reads its members, so it is set only
  ''' when a non-null condutor is passed.
  ''' </summary>
  Private moCondutor As condutorGpnED
  ''' <summary>
  ''' Passed on to the process list and to the penalty summary. It stays 0 when the control is built
  ''' through the three-argument constructor.
  ''' </summary>
  Private mlCodProcessoPenalidade As Long = 0
  ''' <summary>
  ''' Only the second constructor sets this; the first passes False.
  ''' </summary>
  Private mbProtocoloGPD As Boolean = False
  ''' <summary>
  ''' When True, HabilitarBotoes hides every permission-controlled button, whatever the permissions
  ''' are.
  ''' </summary>
  Private mbConsulta As Boolean = False
  ''' <summary>
  ''' Passed unchanged to the RENACH statement call in ExibeExtrato.
  ''' </summary>
  Private msTextoFiltro As String = ""

  Public Sub New(ByVal mostraFecharAjuda As Boolean, _
                 ByVal condutorED As condutorGpnED, _
                 ByVal lCodProcessoPenalidade As Long, _
                 Optional ByVal bConsulta As Boolean = False, _
                 Optional ByVal sTextoFiltro As String = "")
    ' Delegates with bProtocoloGPD = False, so this overload behaves like the next one with that
    ' flag off.
    MyClass.new(mostraFecharAjuda, condutorED, lCodProcessoPenalidade, False, bConsulta, sTextoFiltro)
  End Sub

  Public Sub New(ByVal mostraFecharAjuda As Boolean, _
                 ByVal condutorED As condutorGpnED, _
                 ByVal lCodProcessoPenalidade As Long, _
                 ByVal bProtocoloGPD As Boolean, _
                 ByVal bConsulta As Boolean, _
                 Optional ByVal sTextoFiltro As String = "")
    ' The screen is built and HabilitarBotoes runs inside this chained call, before the two fields
    ' below are set. They are read only later, at click time.
    MyClass.new(mostraFecharAjuda, condutorED, bConsulta, sTextoFiltro)
    Try

      mlCodProcessoPenalidade = lCodProcessoPenalidade
      mbProtocoloGPD = bProtocoloGPD

    Catch ex As Exception
      ' Rewraps the exception with the same message and keeps the original as InnerException.
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub


   Public Sub New(ByVal mostraFecharAjuda As Boolean, _
                  ByVal condutorED As condutorGpnED, _
                  Optional ByVal bConsulta As Boolean = False, _
                  Optional ByVal sTextoFiltro As String = "")

      ' This call is required by the Windows Form Designer.
      InitializeComponent()
      Try
        mbConsulta = bConsulta
        msTextoFiltro = sTextoFiltro
        ' Without Fechar and Ajuda, the column is restacked from Fechar's old spot. Each button
        ' goes 7 pixels below the bottom of the one before it: if btnRelacaoProcessos ends up at
        ' Y=10 with Height=23, btnImpedimento goes to 10+23+7 = 40. Permissions are applied only
        ' later, so a button hidden by HabilitarBotoes still keeps its slot in this stack.
        If Not mostraFecharAjuda Then
          btnFechar.Visible = False
          btnAjuda.Visible = False
          btnRelacaoProcessos.Location = btnFechar.Location
           btnImpedimento.Location = New System.Drawing.Point(btnImpedimento.Location.X, btnRelacaoProcessos.Location.Y + btnRelacaoProcessos.Height + 7)
           btnBloqueio.Location = New System.Drawing.Point(btnBloqueio.Location.X, btnImpedimento.Location.Y + btnImpedimento.Height + 7)
           btnRelacaoCumprimento.Location = New System.Drawing.Point(btnRelacaoCumprimento.Location.X, btnBloqueio.Location.Y + btnBloqueio.Height + 7)
           btnInfracao.Location = New System.Drawing.Point(btnInfracao.Location.X, btnRelacaoCumprimento.Location.Y + btnRelacaoCumprimento.Height + 7)
           btnExtrato.Location = New System.Drawing.Point(btnExtrato.Location.X, btnInfracao.Location.Y + btnInfracao.Height + 7)
           btnPendencia.Location = New System.Drawing.Point(btnPendencia.Location.X, btnExtrato.Location.Y + btnExtrato.Height + 7)
           btnSituacao.Location = New System.Drawing.Point(btnSituacao.Location.X, btnPendencia.Location.Y + btnPendencia.Height + 7)
           btnRecolhimentoCNH.Location = New System.Drawing.Point(btnRecolhimentoCNH.Location.X, btnSituacao.Location.Y + +btnSituacao.Height + 7)
           btnHistorico.Location = New System.Drawing.Point(btnHistorico.Location.X, btnRecolhimentoCNH.Location.Y + btnRecolhimentoCNH.Height + 7)
           btnOficio.Location = New System.Drawing.Point(btnOficio.Location.X, btnHistorico.Location.Y + btnHistorico.Height + 7)
           btnObservacao.Location = New System.Drawing.Point(btnImprimir.Location.X, btnOficio.Location.Y + btnOficio.Height + 7)
           btnImprimir.Location = New System.Drawing.Point(btnImprimir.Location.X, btnObservacao.Location.Y + btnObservacao.Height + 7)
           ' The control is at least as high as the column (its AutoSize height on Windows; Mono
           ' leaves right-anchored buttons out of it, which hid Imprimir in the driver search).
           Me.MinimumSize = New System.Drawing.Size(Me.MinimumSize.Width, Math.Max(Me.MinimumSize.Height, btnImprimir.Bottom + btnImprimir.Margin.Bottom))
        End If

           ' With no condutor, the labels keep their designer text and moCondutor stays Nothing.
           If Not (condutorED Is Nothing) Then
                moCondutor = condutorED

                ' The individual code is shown only when CGpnGen.EquipeGPN is set; otherwise its
                ' label is hidden.
                If CGpnGen.EquipeGPN Then
                    prCodIndiv.Text = CStr(condutorED.codIndiv)
                Else
                    prCodIndiv.Visible = False
                End If
                prNome.Text = condutorED.nome
                prCPF.Text = CStr(condutorED.cpf)
                prCNH.Text = CStr(condutorED.registro)
                prSituacao.Text = condutorED.situacaoCnh
                prFormCNH.Text = CStr(condutorED.nroFormCnh)
                ' The three dates (validity, issue, birth) are each converted to text and
                ' formatted by ForData before display.
                prValidade.Text = jalsaria.CFunGen.ForData(CStr(condutorED.samdValid))
                txtDataEmissao.Text = jalsaria.CFunGen.ForData(CStr(condutorED.samdEmissao))
                prCategoria.Text = condutorED.categoria
                ' Only the value 1 shows "Sim"; any other value, including 0, shows "Não".
                If condutorED.permissao = 1 Then
                    prPermissionario.Text = "Sim"
                Else
                    prPermissionario.Text = "Não"
                End If
                Dim sEndereco As String
                Dim sComplemento As String
                sEndereco = ""
                sComplemento = ""
                ' Both address labels come from the same enderCondutorGpnED object, using its HAB
                ' fields first and its postal fields second. If that object is Nothing, neither
                ' label is touched.
                If Not (condutorED.enderCondutorGpnED Is Nothing) Then
                    Dim endCondutorED As enderCondutorGpnED
                    endCondutorED = condutorED.enderCondutorGpnED

                    ' MontaEndereco receives the trimmed municipality, street, CEP and UF, with
                    ' empty strings in the unused positions. It writes the composed text into
                    ' sEndereco and sComplemento, which are then joined with a space.
                    CEndereco().MontaEndereco(Trim(endCondutorED.enderHabMunicipio), _
                                              Trim(endCondutorED.enderHAB), _
                                              "", _
                                              "", _
                                              Trim(endCondutorED.enderHabCep), _
                                              Trim(endCondutorED.enderHabUf), _
                                              "", _
                                              "", _
                                              sEndereco, _
                                              sComplemento)
                    endCondutorED = Nothing
                    prEndereco.Text = sEndereco.Trim & " " & sComplemento.Trim
                    ' Both outputs are cleared here so that the postal address below starts from
                    ' empty strings and does not carry over anything from the HAB result.
                    sEndereco = String.Empty
                    sComplemento = String.Empty

                    Dim enderPostalED As enderCondutorGpnED
                    enderPostalED = condutorED.enderCondutorGpnED

                    CEndereco().MontaEndereco(Trim(enderPostalED.enderPostalMunicipio), _
                                              Trim(enderPostalED.enderPostal), _
                                              "", _
                                              "", _
                                              Trim(enderPostalED.enderPostalCep), _
                                              Trim(enderPostalED.enderPostalUf), _
                                              "", _
                                              "", _
                                              sEndereco, _
                                              sComplemento)
                    enderPostalED = Nothing
                    prEndPostal.Text = sEndereco.Trim & " " & sComplemento.Trim
                End If

                prDocumento.Text = condutorED.identidade
                prUf.Text = condutorED.ufIdent
                prDataNascimento.Text = jalsaria.CFunGen.ForData(CStr(condutorED.samdNasc))
                ' A sexo of 1 shows "M"; every other value shows "F".
                prSexo.Text = CStr(IIf(condutorED.sexo = 1, "M", "F"))
                prMae.Text = condutorED.mae
                prPai.Text = condutorED.pai
          End If

          ' This runs inside the Try. If filling the labels throws, the buttons keep their
          ' designer visibility, and the error goes to TrataErro rather than to the caller.
          HabilitarBotoes()
      Catch ex As Exception
         jalsaria.CFunGen.TrataErro(ex)
      End Try
  End Sub

    ''' <summary>
    ''' Each permission button is visible only when its PossuiPerm check(s) pass and the control is
    ''' not in query mode. Pendência needs either of its two checks. Fechar and Ajuda are not
    ''' touched here.
    ''' </summary>
    Private Sub HabilitarBotoes()

        Try

          btnRelacaoCumprimento.Visible = PossuiPerm("GPN", "CUMPRI-CONDUTOR", "L") And Not mbConsulta
          btnRelacaoProcessos.Visible = PossuiPerm("GPN", "PROCESSO", "L") And Not mbConsulta
          btnImpedimento.Visible = PossuiPerm("GID", "H209", "") And Not mbConsulta
          btnBloqueio.Visible = PossuiPerm("GID", "H291", "") And Not mbConsulta
          btnPendencia.Visible = (PossuiPerm("GID", "H391", "") Or PossuiPerm("GID", "H392", "")) And Not mbConsulta
          btnRecolhimentoCNH.Visible = PossuiPerm("GID", "H741005", "") And Not mbConsulta
          btnHistorico.Visible = PossuiPerm("GID", "H003", "") And Not mbConsulta
          btnSituacao.Visible = PossuiPerm("GID", "H229", "") And Not mbConsulta
          btnInfracao.Visible = PossuiPerm("GID", "H829", "") And Not mbConsulta
          btnExtrato.Visible = PossuiPerm("GID", "H729001", "") And Not mbConsulta
          btnOficio.Visible = PossuiPerm("GPN", "OFICIO", "I") And Not mbConsulta
          btnObservacao.Visible = PossuiPerm("GPN", "OBS-CONDUTOR", "L") And Not mbConsulta
          btnImprimir.Visible = PossuiPerm("GPN", "CONDUTOR", "IMP") And Not mbConsulta
        Catch ex As Exception
            ' Rewrapped so the constructor's handler receives it.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every handler below uses the same cursor pattern: wait cursor, then back to Default on both
    ''' the normal path and the Catch path, so a failed call never leaves the wait cursor on.
    ''' </summary>
    Private Sub btnRelacaoProcessos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelacaoProcessos.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Needs goGeral to be a Geral, or CType throws. The driver and the stored
            ' penalty-process code are passed along.
            CType(goGeral, Geral).sSHOWProcessos(moCondutor, mlCodProcessoPenalidade, True, True, False, False)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImpedimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpedimento.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            ' PegaAutoModulo is called twice: once to check that the module exists and once to
            ' call it. A Nothing result only warns the user.
            If Not (goGeral.PegaAutoModulo("PRAGIDPROCESSO") Is Nothing) Then
                goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWLocalizarImpedimentos(moCondutor.codIndiv, moCondutor.nome, moCondutor.identidade, moCondutor.ufIdent, moCondutor.registro)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnBloqueio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBloqueio.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not (goGeral.PegaAutoModulo("PRAGIDPROCESSO") Is Nothing) Then
                goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWLocalizarBloqueios(moCondutor.codIndiv, moCondutor.nome, moCondutor.identidade, moCondutor.ufIdent, moCondutor.registro)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnInfracao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfracao.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not (goGeral.PegaAutoModulo("PRAGIDCONDUTOR") Is Nothing) Then
                ' The label prefix follows tpRegistro: 1 gives "CNH: ", any other value gives
                ' "PGU: ".
                goGeral.PegaAutoModulo("PRAGIDCONDUTOR").CEspecifica.fSHOWListaInfracoes(2, 0, moCondutor.tpRegistro, IIf(moCondutor.tpRegistro = 1, "CNH: ", "PGU: "), moCondutor.registro, moCondutor.nome)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDCONDUTOR", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnPendencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPendencia.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not (goGeral.PegaAutoModulo("PRAGIDPROCESSO") Is Nothing) Then
                goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWPendenciasLocalizar(moCondutor.nome, moCondutor.identidade, moCondutor.ufIdent, moCondutor.codIndiv)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnSituacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSituacao.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not (goGeral.PegaAutoModulo("PRAGIDCONDUTOR") Is Nothing) Then
                goGeral.PegaAutoModulo("PRAGIDCONDUTOR").CEspecifica.fSHOWSituacaoRenach(moCondutor.codIndiv)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDCONDUTOR", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRecolhimentoCNH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecolhimentoCNH.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not (goGeral.PegaAutoModulo("PRAGIDPROCESSO") Is Nothing) Then
                ' Empty strings fill the third and fifth arguments; only codIndiv, name and
                ' registro come from the driver.
                goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.fSHOWRecolhimentoCNH(moCondutor.codIndiv, moCondutor.nome, "", moCondutor.registro, "")
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistorico.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not (goGeral.PegaAutoModulo("PRAGIDCONDUTOR") Is Nothing) Then
                goGeral.PegaAutoModulo("PRAGIDCONDUTOR").CEspecifica.Historico(moCondutor.codIndiv)
            Else
                goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDCONDUTOR", Nothing)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        ' Closes the hosting form, if there is one. When the control has no parent form, the click
        ' does nothing.
        If Not (ParentForm Is Nothing) Then
            ParentForm.Close()
        End If
    End Sub

    Private Sub btnRelacaoCumprimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelacaoCumprimento.Click
        Try
            ' The web-service client is built with the shared binding and the endpoint configured
            ' under "GpnProcessoPenalidade". If this constructor throws, the outer Catch handles
            ' it.
            Dim objCTLCumprimentoPena As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            Dim locais As enLocalProcesso
            Dim processoPenalidadeED As GpnProcessoPenalidadeWS.processoPenalidadeED

            Try
                ' Copies the session data onto the client before the call.
                CGpnGen.gSubSetaDadosSessao(objCTLCumprimentoPena)
                processoPenalidadeED = New GpnProcessoPenalidadeWS.processoPenalidadeED
                processoPenalidadeED.codIndivKgid251 = moCondutor.codIndiv
                ' The Specified flag must be True for the generated proxy to serialize
                ' codIndivKgid251. Without it, the value type would be left out of the request.
                processoPenalidadeED.codIndivKgid251Specified = True
                locais = objCTLCumprimentoPena.consultaSePossuiProcessos(processoPenalidadeED)
            Finally
                If Not objCTLCumprimentoPena Is Nothing Then
                    CType(objCTLCumprimentoPena, IDisposable).Dispose()
                End If
            End Try

            ' NENHUM only warns and HAB opens the penalty summary. Every other enLocalProcesso
            ' value opens the list form built from the driver.
            Select Case locais
                Case enLocalProcesso.NENHUM
                    goGeral.FunGen.Aviso("Nenhum processo encontrado", Nothing)
                Case enLocalProcesso.HAB
                    If Not (goGeral.PegaAutoModulo("PRAGIDPROCESSO") Is Nothing) Then
                        ' Reflection.Missing.Value is passed in the last position of this
                        ' late-bound call, to stand for an omitted optional argument.
                        goGeral.PegaAutoModulo("PRAGIDPROCESSO").CEspecifica.SHOWResumoPena(moCondutor.codIndiv, mlCodProcessoPenalidade, moCondutor.nome, moCondutor.tpRegistro, moCondutor.registro.ToString, moCondutor.ufDominio, Reflection.Missing.Value)
                    Else
                        goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGIDPROCESSO", Nothing)
                    End If
                Case Else
                    Me.Cursor = Cursors.WaitCursor
                    Dim fListaCumprimentoPena As New frmListaCumprimentoPena(moCondutor)
                    goGeral.ShowForm(fListaCumprimentoPena, False)
                    Me.Cursor = Cursors.Default
            End Select

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

 Private Sub btnOficio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOficio.Click
  Try


   If Not (goGeral.PegaAutoModulo("PRAGPNOFI") Is Nothing) Then
    ' Unlike the other module calls, this handler does not switch to the wait cursor.
    goGeral.PegaAutoModulo("PRAGPNOFI").CEspecifica.fShowNovoOficioCondutor("C", moCondutor.codIndiv, moCondutor.nome)
   Else
    goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRAGPNOFI", Nothing)
   End If
  Catch ex As Exception
     jalsaria.CFunGen.TrataErro(ex)
  End Try

 End Sub

   Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
      Try
         ' Prints PrFrame1 together with the hosting form.
         jalsaria.CFunGen.ImprimirFrames("Teste", ParentForm, True, PrFrame1)
      Catch ex As Exception
         jalsaria.CFunGen.TrataErro(ex)
      End Try
   End Sub

    Private Sub btnObservacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObservacao.Click
        Try

            Dim fcondObsLista As frmObservacaoCondutorLista = New frmObservacaoCondutorLista
            ' The form is created here and loaded by CarregaForm with the driver's code.
            fcondObsLista.CarregaForm(moCondutor.codIndiv, False)

        Catch ex As Exception
            jalsaria.CFunGen.TrataErro(ex)
        End Try
    End Sub

   Private Sub btnExtrato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtrato.Click
      Try
         ' Cursor.Position is in screen coordinates, which is what this Show overload expects, so
         ' the menu opens at the mouse pointer. Its two items call ExibeExtrato with 1 or 2.
         ContextMenuStrip1.Show(Cursor.Position.X, Cursor.Position.Y)
      Catch ex As Exception
         jalsaria.CFunGen.TrataErro(ex)
      End Try
   End Sub

   Private Sub btnExtratoIndiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExtratoIndiv.Click
      Try
         ExibeExtrato(1)
      Catch ex As Exception
         jalsaria.CFunGen.TrataErro(ex)
      End Try
   End Sub

   Private Sub btnExtratoTodos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExtratoTodos.Click
      Try
         ExibeExtrato(2)
      Catch ex As Exception
         jalsaria.CFunGen.TrataErro(ex)
      End Try
   End Sub

   ''' <summary>
   ''' iExibicao is 1 from btnExtratoIndiv and 2 from btnExtratoTodos. It is passed straight to the
   ''' COM method together with the stored filter text.
   ''' </summary>
   Private Sub ExibeExtrato(ByVal iExibicao As Integer)
      Dim objInstanciaClasseGID As Object
      Try
         ' Late-bound COM creation by ProgID. If the class cannot be created, CreateObject raises
         ' an exception, which ends in TrataErro.
         objInstanciaClasseGID = CreateObject("PRGIDLIB.CGidFuncoes")
         If Not objInstanciaClasseGID Is Nothing Then
            ' The extra parentheses around formRenachK161 make it an expression. It is therefore
            ' passed by value, and the COM method cannot write back into the driver's property.
            objInstanciaClasseGID.subExtratoRenach((moCondutor.formRenachK161), moCondutor.codIndiv, iExibicao, msTextoFiltro)
         Else
            goGeral.FunGen.Aviso("O sistema não conseguiu carregar a PRGIDLIB para exibir o extrato.", Nothing)
         End If
      Catch ex As Exception
         jalsaria.CFunGen.TrataErro(ex)
      End Try
   End Sub
End Class
