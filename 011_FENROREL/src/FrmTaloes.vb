' A search form that lists records from a SOAP service for one client, filtered by equipment or by
' a serial range and optionally by situation, and pages through them 50 rows at a time. The list
' control first raises its validation event, then a send event that runs Localizar(False) to reset
' paging. Its "more" button advances the shared paging object mPropListaED and runs
' Localizar(True), which reuses that object. Any change to a search control clears the list, and
' the details menu item opens a details form for the selected row.
Imports System.Text
Public Class FrmTaloes

    ''' <summary>
    ''' Service client, created once in the constructor and reused by every search.
    ''' </summary>
    Dim mTalonarioRN As FENROREL.SitTalonarioWS.TalonarioSoapClient
    ''' <summary>
    ''' Paging state shared by Localizar and the "more" handler; after each call it is replaced by
    ''' the object the service returns.
    ''' </summary>
    Dim mPropListaED As FENROREL.SitTalonarioWS.propListaED


    Public Sub New()
        InitializeComponent()

        Try
            ' The client is created before MontaTela runs, and any failure is rethrown with the
            ' same message and the original exception as inner.
            mTalonarioRN = CType(gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)

            MontaTela()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    Public Sub MontaTela()
        Try
            ' When there is no session object, the client box stays empty and editable.
            If Not PRInfraStr.Servidor.FunServ.getMTM Is Nothing Then
                txtCliente.Text = PRInfraStr.Servidor.FunServ.getMTM.Cliente
                ' When TeltalixLogado is False, the client stays fixed to the session's client.
                If Not PRInfraStr.Servidor.FunServ.getMTM.TeltalixLogado Then
                    txtCliente.ReadOnly = True
                End If
            End If

            MontaComboCriterios()
            MontaComboSituacoes()

            With dtgLista
                ' Gives the details menu item a permission object built from these three codes.
                .ItemMenu("btnDetalhes").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TAL-CS", "C"))
            End With

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub Localizar(ByVal bMais As Boolean)
        Try

            ' A new search clears the grid and starts paging at row 0 with 50 rows. The Specified
            ' flags go with each value field of the generated proxy, so the service receives the
            ' value.
            If Not bMais Then
                dtgLista.LimpaLista()
                dtgLista.BarraCriteriosInfoMsg = montaMsgCriterios()

                mPropListaED = New SitTalonarioWS.propListaED()

                mPropListaED.qtdeReg = 50
                mPropListaED.qtdeRegSpecified = True
                mPropListaED.regInicial = 0
                mPropListaED.regInicialSpecified = True
            End If

            ' Monta objeto para o WEBSERVICE.
            Dim objED As SitTalonarioWS.talaoPesqED = New SitTalonarioWS.talaoPesqED
            objED.propListaED = mPropListaED
            objED.cliente = txtCliente.Text

            ' The criterion value is sent as tpLista: 1 sends the equipment code, and 2 sends the
            ' serial range parsed from the two text boxes.
            Select Case prCriterio.Value
                Case 1
                    objED.tpLista = 1
                    objED.tpListaSpecified = True
                    objED.nroIntEquip = prEquipto.Codigo
                    objED.nroIntEquipSpecified = True
                Case 2
                    objED.tpLista = 2
                    objED.tpListaSpecified = True
                    objED.nroSerieIni = CInt(prSerieIni.Text)
                    objED.nroSerieIniSpecified = True
                    objED.nroSerieFim = CInt(prSerieFim.Text)
                    objED.nroSerieFimSpecified = True
            End Select


            ' Situation 0 ("Todas") leaves the filter unset, so the service gets no situation.
            If prSituacao.Value > 0 Then
                objED.indSituacao = CShort(prSituacao.Value)
                objED.indSituacaoSpecified = True
            End If

            objED = mTalonarioRN.listaTalao(objED)

            ' The returned paging state, including totalReg, is kept so that the next "more" click
            ' continues from it.
            Me.mPropListaED = objED.propListaED

            If Not objED.lista Is Nothing Then
                Me.dtgLista.AddElemento(objED.lista, True)
                ' Example: regInicial 50, qtdeReg 50 and totalReg 120 give 100 < 120, so "more"
                ' stays enabled. On the next page 150 < 120 is false, so it is disabled.
                Me.dtgLista.BotaoRodapeEnable = (mPropListaED.regInicial + mPropListaED.qtdeReg) < mPropListaED.totalReg
            Else
                ' A "more" page that comes back with no list also shows this warning and disables
                ' the button.
                FunGen.Aviso("Nenhum Talão encontrado.")
                Me.dtgLista.BotaoRodapeEnable = False
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub LimpaPesquisa()
        Me.dtgLista.LimpaLista()
    End Sub

    Private Sub dtgLista_BotaoLimparClick()
        Try
            LimpaPesquisa()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stops at the first failed check and sets bValida to False there. It reaches True only when
    ''' every check for the chosen criterion passes, and any criterion other than 1 or 2 is
    ''' rejected.
    ''' </summary>
    Private Sub dtgLista_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dtgLista.Valida
        Try
            If String.IsNullOrEmpty(txtCliente.Text) Then
                FunGen.Aviso("Cliente deve ser informado.", txtCliente)
                txtCliente.Focus()
                bValida = False
                Exit Sub
            End If

            Select Case prCriterio.Value
                Case 1
                    If prEquipto.Codigo = 0 Then
                        FunGen.Aviso("Equipamento não informado.", prEquipto)
                        bValida = False
                        Exit Sub
                    End If
                Case 2
                    If prSerieIni.TextValor = 0 Then
                        FunGen.Aviso("Série inicial não informada.", prSerieIni)
                        bValida = False
                        Exit Sub
                    End If
                    If prSerieFim.TextValor = 0 Then
                        FunGen.Aviso("Série final não informada.", prSerieFim)
                        bValida = False
                        Exit Sub
                    End If
                Case Else
                    FunGen.Aviso("Critério inválido ou não informado.")
                    bValida = False
                    Exit Sub
            End Select
            bValida = True

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgLista_BotaoLocalizarEnvia() Handles dtgLista.BotaoLocalizarEnvia
        Try
            ' Validation has already passed at this point, so this always starts a fresh first
            ' page.
            Localizar(False)
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaComboCriterios()
        Me.prCriterio.Clear()

        ' Items use "text|value", and prCriterio.Value returns the number after the bar, which
        ' matches the tpLista codes sent in Localizar.
        Me.prCriterio.AddItem("Equipamento|1", -1)
        Me.prCriterio.AddItem("Série|2", -1)

        prCriterio.SelectedIndex = 0
    End Sub

    Private Sub MontaComboSituacoes()
        Me.prSituacao.Clear()

        ' Values 1 to 3 are sent as indSituacao, and 0 means no filter.
        Me.prSituacao.AddItem("Todas|0", -1)
        Me.prSituacao.AddItem("Não Utilizado|1", -1)
        Me.prSituacao.AddItem("Em Uso|2", -1)
        Me.prSituacao.AddItem("Utilizado|3", -1)

        prSituacao.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Shows only the frame for the chosen criterion, then clears the list so that results are
    ''' never shown for criteria that have changed.
    ''' </summary>
    Private Sub prCriterio_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prCriterio.SelectedIndexChanged
        Select Case prCriterio.Value
            Case 1
                fraEquipto.Visible = True
                fraSerie.Visible = False
            Case 2
                fraEquipto.Visible = False
                fraSerie.Visible = True
        End Select
        LimpaPesquisa()
    End Sub

    Private Sub prSituacao_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prSituacao.SelectedIndexChanged
        LimpaPesquisa()
    End Sub

    Private Sub prSerieIni_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prSerieIni.TextChanged
        LimpaPesquisa()
    End Sub

    Private Sub prSerieFim_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prSerieFim.TextChanged
        LimpaPesquisa()
    End Sub

    Private Sub prEquipto_OnChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prEquipto.OnChanged
        LimpaPesquisa()
    End Sub

    Private Sub dtgLista_ItemMenuClicado(ByRef sToolName As String) Handles dtgLista.MenuClick
        ' The selection is read before the tool name is checked. The details item is enabled only
        ' while a row is selected, as set in dtgLista_HabilitaItensMenuLista.
        Dim Obj As SitTalonarioWS.talaoED = CType(Me.dtgLista.ItemEDSelecionado, SitTalonarioWS.talaoED)

        Select Case sToolName
            Case "btnDetalhes"

                Dim frmDetalhes As New FrmTaloesDetalhes()
                frmDetalhes.CarregaForm(Obj.nroIntTalao)
        End Select
    End Sub

    Private Sub dtgLista_BotaoMaisClick() Handles dtgLista.BotaoMaisClick
        If Not mPropListaED Is Nothing Then
            ' Moves the start row forward by one page before Localizar(True) sends the same paging
            ' object again.
            mPropListaED.regInicial += mPropListaED.qtdeReg
        End If
        Localizar(True)
    End Sub

    Private Function montaMsgCriterios() As String
        Dim msg As New StringBuilder

        ' Builds the criteria summary shown in the list header. It is set only on a new search,
        ' not on "more" pages.
        msg.AppendFormat("Cliente: {0}", txtCliente.Text)
        msg.AppendLine()

        Select Case prCriterio.Value
            Case 1
                msg.AppendFormat("Equipto: {0}", prEquipto.Codigo)
            Case 2
                msg.AppendFormat("Série: {0} até {1}", prSerieIni.Text, prSerieFim.Text)
        End Select

        If prSituacao.Value > 0 Then
            msg.AppendLine()
            msg.AppendFormat("Situação: {0}", prSituacao.Value(0))
        End If


        Return msg.ToString()
    End Function

    Private Sub dtgLista_HabilitaItensMenuLista() Handles dtgLista.HabilitaItensMenuLista
        Try
            Dim bValor As Boolean

            ' Runs when the list asks for its menu state, so the details item follows the current
            ' selection.
            bValor = Not dtgLista.ItemEDSelecionado Is Nothing

            Me.dtgLista.ItemMenu("btnDetalhes").Enabled = bValor

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
