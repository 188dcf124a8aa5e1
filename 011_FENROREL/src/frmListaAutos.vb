' Lists traffic violation records ("autos") for a client, equipment and date range from the
' Talonario SOAP service, 50 at a time, and starts their inclusion from the selected rows.
' ValidarFiltro checks the screen fields and stores the query in moAutoPesqED. Localizar then
' sends that stored query with a paging window and appends the results to dtgAutos. The grid's
' menu opens details for the selected row or passes the checked rows to FrmInclusaoAuto, after
' which the first page is loaded again. Editing either date clears the grid.
Imports FENROREL.SitTalonarioWS
Imports FENROREL.Modulo
Imports PRInfraStr.Servidor.Permissoes
Imports PRInfraStr.Util.Infracoes
Imports PRInfraStr.Util.Infracoes.ED
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Util

Public Class FrmListaAutos
    ''' <summary>
    ''' Page size sent as qtdeReg on every call; it also decides whether another page may exist.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page to request; reset to 0 by a new search and advanced after each page
    ''' that returns rows.
    ''' </summary>
    Private miContinuacao As Integer = 0
    ''' <summary>
    ''' Query built by the last successful ValidarFiltro; Localizar reuses it for the first page and
    ''' for later pages.
    ''' </summary>
    Private moAutoPesqED As autoPesqED


    Public Sub New()
        InitializeComponent()

        Try
            MontaTela()
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub


    Private Sub MontaTela()
        Try

            ' Both dates default to today, so an unchanged search covers a single day.
            prDthIni.Text = Date.Now.ToString("dd/MM/yyyy")
            prDthFim.Text = Date.Now.ToString("dd/MM/yyyy")

            'Objeto que contem as informações do usuario logado
            If Not PRInfraStr.Servidor.FunServ.getMTM Is Nothing Then
                txtCliente.Text = PRInfraStr.Servidor.FunServ.getMTM.Cliente

                ' Only a CalmetecLogado user can search another client. Everyone else is locked to
                ' their own.
                If Not PRInfraStr.Servidor.FunServ.getMTM.CalmetecLogado Then
                    txtCliente.ReadOnly = True
                End If
            End If

            With dtgAutos
                ' Each menu button is tied to its own permission object, evaluated by
                ' SetaPermissao.
                .ItemMenu("btnDetalhes").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TAL-AIT-CS", "C"))
                .ItemMenu("btnIncluirConsistente").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-AIT-INC-CS", "I"))
                .ItemMenu("btnIncluirAnulado").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-AIT-ANU-CS", ""))

            End With

        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' A search only runs when validation passes, and it always starts over from the first page.
    ''' </summary>
    Private Sub prDtgSelecao_BotaoLocalizarEnvia() Handles dtgAutos.BotaoLocalizarEnvia
        Try
            If ValidarFiltro() Then
                Localizar(False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub


    Private Sub dtgAutos_HabilitaItensMenuLista() Handles dtgAutos.HabilitaItensMenuLista
        Try
            ' Details is enabled only while a row is selected, so the btnDetalhes case has a row
            ' to cast.
            Dim bSelecionado As Boolean = Not dtgAutos.ItemEDSelecionado Is Nothing

            dtgAutos.ItemMenu("btnDetalhes").Enabled = bSelecionado

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prDtgSelecao_ItemMenuClicado(ByRef sToolName As String) Handles dtgAutos.MenuClick
        Try
            Select Case sToolName
                Case "btnDetalhes"
                    Dim oED As autoED
                    oED = CType(dtgAutos.ItemEDSelecionado, autoED)
                    Dim frm As FrmAutoDetalhes
                    frm = New FrmAutoDetalhes(CInt(oED.nroIntAuto))
                    FunGen.ShowForm(frm, False)

                Case "btnIncluirConsistente"
                    ' The checked row indexes from the "selecionar" checklist are mapped back to
                    ' the autoED objects that Localizar stored on each row.
                    If dtgAutos.CheckList("selecionar").Count > 0 Then
                        Dim oListAuto1 As New List(Of autoED)
                        For i As Integer = 0 To dtgAutos.CheckList("selecionar").Count - 1
                            oListAuto1.Add(CType(dtgAutos.ItemED(dtgAutos.CheckList("selecionar").Item(i)), autoED))
                        Next i

                        Dim frm As New FrmInclusaoAuto(FrmInclusaoAuto.TipoTela.AutoConsistente, oListAuto1)
                        frm.CarregaForm()

                        ' The list is reloaded from the first page after the inclusion form
                        ' returns.
                        Localizar(False)
                    Else
                        FunGen.Aviso("Pelo menos um Auto deve ser selecionado.", Nothing)
                    End If

                Case "btnIncluirAnulado"
                    If dtgAutos.CheckList("selecionar").Count > 0 Then
                        Dim msg As New Text.StringBuilder
                        msg.AppendFormat("Deseja realizar a inclusão ANULADA do(s) {0} auto(s) selecionado(s)?", dtgAutos.CheckList("selecionar").Count)
                        msg.AppendLine()
                        msg.Append("Todos os autos terão o mesmo motivo de anulação e observação.")

                        ' After a Yes, the batch form collects the single reason and note, and its
                        ' AutoPesqED is passed with every checked auto. Cancelling either dialog
                        ' leaves the list unchanged.
                        If MsgBox(msg.ToString, MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                            Dim s As New FrmInclusaoAutoAnulado(FrmInclusaoAutoAnulado.TipoTela.Lote, Nothing)
                            If s.CarregaForm() = Windows.Forms.DialogResult.OK Then
                                Dim oListAuto1 As New List(Of autoED)
                                For i As Integer = 0 To dtgAutos.CheckList("selecionar").Count - 1
                                    oListAuto1.Add(CType(dtgAutos.ItemED(dtgAutos.CheckList("selecionar").Item(i)), autoED))
                                Next i

                                Dim frm As New FrmInclusaoAuto(FrmInclusaoAuto.TipoTela.AutoAnulado, oListAuto1, s.AutoPesqED)
                                frm.CarregaForm()

                                Localizar(False)
                            End If
                        End If
                    Else
                        FunGen.Aviso("Pelo menos um Auto deve ser selecionado.", Nothing)
                    End If

                ' The footer button fetches the next page and appends it to the rows already
                ' shown.
                Case "btnRodape"
                    Localizar(True)

            End Select

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fields are checked in screen order. The first empty one shows a warning, gets focus and
    ''' stops validation, and moAutoPesqED is replaced only when every check passes.
    ''' </summary>
    Private Function ValidarFiltro() As Boolean
        If String.IsNullOrEmpty(txtCliente.Text) Then
            FunGen.Aviso("Cliente deve ser informado.", txtCliente)
            txtCliente.Focus()
            Return False
        End If

        If prLocEquipto.Codigo = 0 Then
            FunGen.Aviso("Código do equipamento deve ser informada.", prLocEquipto)
            prLocEquipto.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(prDthIni.Text) Then
            FunGen.Aviso("Data inicial deve ser informada.", prDthIni)
            prDthIni.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(prDthFim.Text) Then
            FunGen.Aviso("Data final deve ser informada.", prDthFim)
            prDthFim.Focus()
            Return False
        End If

        Dim oED As New autoPesqED
        oED.nroIntEquip = prLocEquipto.Codigo
        ' In XmlSerializer-based SOAP proxies, a value-type member is sent only when its matching
        ' Specified flag is True, so every field that is set is flagged.
        oED.nroIntEquipSpecified = True
        oED.tpLista = 2
        oED.tpListaSpecified = True
        oED.indSituacao = 3
        oED.indSituacaoSpecified = True
        ' The date fields' SAMD values are converted through FunGen.ForData and then CDate.
        oED.dtInfrIni = CDate(FunGen.ForData(prDthIni.SAMD))
        oED.dtInfrIniSpecified = True
        oED.dtInfrFim = CDate(FunGen.ForData(prDthFim.SAMD))
        oED.dtInfrFimSpecified = True

        moAutoPesqED = oED

        Return True

    End Function

    Private Sub Localizar(ByVal bMais As Boolean)
        Dim oListAuto As autoPesqED
        ' The client is closed in the Finally block, so it is released even when listaAuto throws,
        ' and before any rows are rendered.
        Dim svc As TalonarioSoapClient = CType(gFunCreateObjWebService(GetType(TalonarioSoapClient)), TalonarioSoapClient)
        Dim oPropLista As New propListaED

        Try
        ' bMais False means a new search: offset 0 and an empty grid. bMais True keeps the
        ' existing rows and offset.
        If Not bMais Then
            miContinuacao = 0
            dtgAutos.LimpaLista()
        End If

        oPropLista.qtdeReg = miQtdReg
        oPropLista.qtdeRegSpecified = True
        oPropLista.regInicial = miContinuacao
        oPropLista.regInicialSpecified = True

        moAutoPesqED.propListaED = oPropLista

        oListAuto = svc.listaAuto(moAutoPesqED)
        Finally
            ZALVORO.CGpnGen.FechaCliente(svc)
        End Try

        If Not oListAuto.lista Is Nothing Then

            If oListAuto.lista.Length > 0 Then

                ' New rows start after the existing ones, so a second page lands at index 50.
                Dim iIndice As Integer = dtgAutos.ContaItens

                For i As Integer = 0 To oListAuto.lista.Length - 1

                    dtgAutos.Item("nroIntAuto", iIndice) = CStr(oListAuto.lista(i).nroIntAuto)
                    dtgAutos.Item("nsuAinfr", iIndice) = oListAuto.lista(i).nsuAinfr
                    dtgAutos.Item("dthInfracao", iIndice) = CStr(oListAuto.lista(i).dthInfracao)

                    Dim oOrgao As OrgaoED
                    ' Each row does its own lookups to turn the agency code and the violation code
                    ' into "code - text" labels.
                    oOrgao = FunSit.BuscaDadosOrgao(TiposDeOrgao.OrgaoTransito, oListAuto.lista(i).codOtrHom)
                    dtgAutos.Item("codOtrMun", iIndice) = String.Format("{0} - {1}", oOrgao.CodOrgao, oOrgao.NomeOrgao)

                    dtgAutos.Item("placaVeic", iIndice) = oListAuto.lista(i).placaVeic

                    Dim oInfracaoED As InfracaoED
                    oInfracaoED = FunSit.BuscarInfracao(oListAuto.lista(i).codInfr)
                    dtgAutos.Item("codInfr", iIndice) = String.Format("{0} - {1}", oInfracaoED.Codigo, oInfracaoED.Abreviatura)

                    ' The ED object is kept on the row so the menu handlers can get it back
                    ' through ItemED.
                    dtgAutos.ItemED(iIndice) = oListAuto.lista(i)

                    iIndice += 1

                Next i

                ' Example: after the first page, offset goes from 0 to 50, so the footer click
                ' requests regInicial 50.
                miContinuacao += miQtdReg

                ' The footer is enabled only when a full page came back. For example, 50 rows
                ' enable it; 30 rows mean the end and disable it.
                dtgAutos.BotaoRodapeEnable = miQtdReg = oListAuto.lista.Length

                dtgAutos.AjustaColunas()
            Else
                ' An empty or missing list leaves the rows already shown and disables the footer.
                dtgAutos.BotaoRodapeEnable = False
            End If
        Else
            dtgAutos.BotaoRodapeEnable = False
        End If
    End Sub

    ''' <summary>
    ''' Changing a date clears the grid so it does not keep rows from the previous range. A new
    ''' search is needed to fill it again.
    ''' </summary>
    Private Sub prDthFim_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prDthFim.TextChanged
        Try
            dtgAutos.LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prDthIni_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prDthIni.TextChanged
        Try
            dtgAutos.LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prOAT_TextChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Try
            dtgAutos.LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtEquipamento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            dtgAutos.LimpaLista()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
