' Shows a single event record in a dialog for inclusion ("I"), editing ("A") or read-only details
' ("D"), and saves it through the GpnEvento web service. The constructor loads the stage list
' first. CarregaForm then fills moEvento from the caller's object, calls PopulaTela and adjusts
' the controls for the mode. The OK handler runs Validar, copies the fields back into moEvento and
' calls inclui or altera. It sets mbOK, which is what CarregaForm returns.
Imports JalsaRia

Public Class frmEvento

    Dim msFuncao As String = ""
    Dim mbOK As Boolean = False

    Dim moEvento As New ZALVORO.GpnEventoWS.eventoED


    Public Function CarregaForm(ByVal oEvento As ZALVORO.GpnEventoWS.eventoED, ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao
            ' PopulaTela and the OK handler both work on moEvento, so it must be filled from
            ' oEvento before PopulaTela runs.
            CFunGen.ClonarObjeto(moEvento, oEvento)

            PopulaTela()
            ' Any code other than "I", "A" or "D" shows no form, and the function returns False.
            Select Case msFuncao
                Case "I"
                    Me.Text = "Novo Evento"
                    prOperador.Visible = False
                    prUltimaAlteracao.Visible = False
                    rbExecAutomaticaS.Checked = True
                    goGeral.ShowForm(Me, True)
                Case "A"
                    Me.Text = "Editar Evento"
                    prCodigo.ReadOnly = True
                    goGeral.ShowForm(Me, True)
                Case "D"
                    Me.Text = "Detalhes do Evento"
                    prCodigo.ReadOnly_ = True
                    prDescricao.ReadOnly_ = True
                    prEtapa.ReadOnly_ = True
                    prSituacao.Visible = True
                    grpExecAut.Enabled = False
                    prOk.OKText = "Fechar"
                    goGeral.ShowForm(Me, True)
            End Select

            ' Only prOk_OKClick sets mbOK to True, after a successful inclui or altera call.
            ' Details mode or an error leaves it False.
            Return mbOK
        Catch ex As Exception
            ' Keeps the original exception as the inner exception and repeats its message.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The stage list is filled at construction, before CarregaForm populates any field.
        CarregaCombo()
    End Sub

    Private Sub CarregaCombo()
        Dim oclient As ZALVORO.GpnEtapaWS.GpnEtapaRNImplClient = Nothing
        Try
            ' A client is created for each load, and FechaCliente runs in Finally even when
            ' construction or the call fails.
            oclient = New ZALVORO.GpnEtapaWS.GpnEtapaRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnEtapa"))

            ZALVORO.CGpnGen.gSubSetaDadosSessao(oclient)

            ' A fresh etapaED and propriedadesLista with no fields set are passed to lista.
            Dim etapa As New ZALVORO.GpnEtapaWS.etapaED
            Dim propsLista As New ZALVORO.GpnEtapaWS.propriedadesLista


            Dim result As ZALVORO.GpnEtapaWS.etapaED() = oclient.lista(etapa, propsLista)
            ' If lista returns Nothing the list stays empty, so Validar will reject the stage.
            prEtapa.Clear()
            If Not result Is Nothing Then
                prEtapa.AddItem(result)
                prEtapa.DisplayMember = "descricao"
            End If
        Catch ex As Exception
            ' Errors go to TrataErro instead of propagating, so the form is still built.
            CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oclient)
        End Try
    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOk.OKClick
        Dim client As ZALVORO.GpnEventoWS.GpnEventoRNImplClient = Nothing
        Try
            If Validar() Then

                client = New ZALVORO.GpnEventoWS.GpnEventoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnEvento"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(client)

                moEvento.codEvento = prCodigo.Text.Trim()
                moEvento.codEventoSpecified = True

                moEvento.descricao = prDescricao.Text.Trim()

                ' Validar has already rejected a missing SelectedItem, so this late-bound member
                ' access has an item.
                moEvento.codEtapa = prEtapa.SelectedItem.codEtapa
                moEvento.codEtapaSpecified = True

                moEvento.indExecAutomatica = (IIf(rbExecAutomaticaS.Checked, "S", "N"))

                ' Only inclusion marks the event active and replaces moEvento with the object the
                ' service returns. Alteration ignores any return value.
                If (msFuncao = "I") Then
                    moEvento.indAtivo = "S"
                    moEvento = client.inclui(moEvento)
                    goGeral.FunGen.Aviso("Evento incluído com sucesso.")

                ElseIf (msFuncao = "A") Then

                    client.altera(moEvento)
                    goGeral.FunGen.Aviso("Evento alterado com sucesso.")

                End If

                ' If the service call throws, this line is skipped, so mbOK stays False and the
                ' form stays open.
                mbOK = True
                Me.Close()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(client)
        End Try
    End Sub

    Private Function Validar() As Boolean
        Try
            ' In details mode the OK button reads "Fechar", so a click closes the form without
            ' saving.
            If msFuncao = "D" Then
                Me.Close()
                Return False
            End If

            If prCodigo.Text = "" Then
                goGeral.FunGen.Aviso("Código deve ser informado.")
                Return False
            ElseIf prDescricao.Text = "" Then
                goGeral.FunGen.Aviso("Descrição deve ser informada.")
                Return False
            ElseIf prEtapa.SelectedItem Is Nothing Or prEtapa.Text = "" Then
                goGeral.FunGen.Aviso("Etapa deve ser informada.")
                Return False
            ElseIf rbExecAutomaticaN.Checked = False And rbExecAutomaticaS.Checked = False Then
                goGeral.FunGen.Aviso("Execução Automática deve ser informada.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' After an exception the function reaches its end without a Return and yields False,
            ' so nothing is saved.
            CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub PopulaTela()
        prCodigo.Text = moEvento.codEvento
        prDescricao.Text = moEvento.descricao
        ' Any indAtivo other than "S", including Nothing, shows as "Inativo".
        prSituacao.Text = IIf(moEvento.indAtivo = "S", "Ativo", "Inativo")
        ' If indExecAutomatica is neither "S" nor "N", both options are unchecked here; a new event
        ' then gets "S" checked by CarregaForm.
        rbExecAutomaticaS.Checked = IIf(moEvento.indExecAutomatica = "S", True, False)
        rbExecAutomaticaN.Checked = IIf(moEvento.indExecAutomatica = "N", True, False)
        If Not moEvento.etapaED Is Nothing Then
            prEtapa.Text = moEvento.etapaED.descricao
        End If

        If Not moEvento.controlePropriedades Is Nothing Then
            ' Joins organisation and user with a slash; for example "X" and "Y" give "X/Y".
            prOperador.Text = moEvento.controlePropriedades.ctrOrgAtu & "/" & moEvento.controlePropriedades.ctrUsuAtu
            prUltimaAlteracao.Text = moEvento.controlePropriedades.ctrDthAtu
        End If
    End Sub
End Class
