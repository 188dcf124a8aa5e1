' Lists alternative addresses fetched from a web service, filtered by active or inactive state and
' optionally by a driver picked through another module. The search handler builds a filter entity,
' calls the service and fills the list control. Menu clicks dispatch to the create, details and
' deactivate actions. The chosen driver's individual code is kept in miCodIndiv between the picker
' and the search. Each radio button change clears the list, and menu items are enabled from the
' item count and the selected entity's active flag.
Imports JalsaRia

Public Class frmListaEnderecoAlternativo
    ''' <summary>
    ''' Individual code of the chosen driver; 0 means no driver filter, since the search sends
    ''' codIndiv only when it is greater than zero.
    ''' </summary>
    Dim miCodIndiv As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        miCodIndiv = 0

        rbAtivos.Checked = True

        ' Details and Deactivate start disabled because no row exists yet; HabilitaItensMenuLista
        ' re-enables them later.
        prListaEnderecoAlternativo.ItemMenu("btnDetalhes").Enabled = False
        prListaEnderecoAlternativo.ItemMenu("btnDesativar").Enabled = False

        ' Each menu item's permission comes from goGeral.PossuiPerm, using group "GPN", resource
        ' ENDERECOALTERNATIVO and the matching action.
        prListaEnderecoAlternativo.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "ENDERECOALTERNATIVO", "INCLUIR")
        prListaEnderecoAlternativo.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "ENDERECOALTERNATIVO", "CONSULTAR")
        prListaEnderecoAlternativo.ItemMenu("btnDesativar").TemPermissao = goGeral.PossuiPerm("GPN", "ENDERECOALTERNATIVO", "DESATIVAR")

    End Sub

    Private Sub prListaEnderecoAlternativo_BotaoLocalizarEnvia() Handles prListaEnderecoAlternativo.BotaoLocalizarEnvia
        Dim lorefGpnEnderecoAlternativoRNImpl As ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient = Nothing
        Try
            Dim laEnderecos() As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            Dim loEnd As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED

            ' The list is cleared before the call, so a failed or empty search leaves no old rows
            ' on screen.
            prListaEnderecoAlternativo.LimpaLista()

            ' A new client is created for every search and closed in Finally, whether or not the
            ' call fails.
            lorefGpnEnderecoAlternativoRNImpl = New ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient( _
                ZALVORO.CGpnGen.GetBind, _
                ZALVORO.CGpnGen.GetEndpointAddress("GpnEnderecoAlternativo"))
            ' Session data is set on the client before any service call is made.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(lorefGpnEnderecoAlternativoRNImpl)

            loEnd = New ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED

            ' If neither rbAtivos nor rbInativos is checked, indAtivo stays at its default, so no
            ' active-state filter is set.
            If rbAtivos.Checked Then
                loEnd.indAtivo = "S"
            ElseIf rbInativos.Checked Then
                loEnd.indAtivo = "N"
            End If

            ' The Specified flag marks codIndiv as present; with miCodIndiv = 0 both are left
            ' unset and every driver matches.
            If miCodIndiv > 0 Then
                loEnd.codIndivSpecified = True
                loEnd.codIndiv = miCodIndiv
            End If

            laEnderecos = lorefGpnEnderecoAlternativoRNImpl.listaEnderecos(loEnd, New ZALVORO.GpnEnderecoAlternativoWS.propriedadesLista)

            ' A Nothing result adds no rows. Otherwise rows are added, sorted by the first column
            ' and the columns are resized.
            If Not laEnderecos Is Nothing Then
                prListaEnderecoAlternativo.AddElemento(laEnderecos, True)
                prListaEnderecoAlternativo.OrdenarColuna(0, True)
                prListaEnderecoAlternativo.AjustaColunas()
            End If
        Catch Exception As Exception
            ' Unlike the other handlers, this one rethrows the error wrapped with the original as
            ' its inner exception, instead of calling CFunGen.TrataErro.
            Throw New Exception(Exception.Message, Exception)
        Finally
            ZALVORO.CGpnGen.FechaCliente(lorefGpnEnderecoAlternativoRNImpl)
        End Try
    End Sub

  
    Private Sub btnPesqCondutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPesqCondutor.Click
        Try
            Dim loCondutor As ZALVORO.GpnCondutorWS.condutorGpnED 
            Dim loTela As Object

            ' The filter is reset before the picker opens, so cancelling the picker leaves no
            ' driver filter.
            miCodIndiv = 0
            txtCondutor.Text = String.Empty

            ' The picker is reached late-bound through the PRILAREN module object. If that module
            ' is not loaded, only a warning is shown.
            loTela = goGeral.PegaAutoModulo("PRILAREN")
            If Not loTela Is Nothing Then
                loCondutor = loTela.CEspecifica.fSHOWPesquisaCondutor(True)
                If Not loCondutor Is Nothing Then
                    txtCondutor.Text = loCondutor.nome
                    miCodIndiv = loCondutor.codIndiv
                End If
            Else
                goGeral.FunGen.Aviso("Módulo PRILAREN não carregado!")
            End If
        Catch Exception As Exception
            CFunGen.TrataErro(Exception)
        End Try
    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        LimpaLista()
    End Sub

    ''' <summary>
    ''' Asks the control to clear only when it holds at least one item.
    ''' </summary>
    Private Sub LimpaLista()
        If prListaEnderecoAlternativo.ContaItens > 0 Then
            prListaEnderecoAlternativo.LimpaLista()
        End If
    End Sub

    Private Sub rbAtivos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAtivos.CheckedChanged
        LimpaLista()
    End Sub

    Private Sub rbInativos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbInativos.CheckedChanged
        LimpaLista()
    End Sub

    Private Sub prListaEnderecoAlternativo_HabilitaItensMenuLista() Handles prListaEnderecoAlternativo.HabilitaItensMenuLista
        Try
            ' Details needs only a non-empty list. Deactivate also needs a selected entity whose
            ' indAtivo is "S", so selecting an "N" row keeps it disabled.
            prListaEnderecoAlternativo.ItemMenu("btnDetalhes").Enabled = (prListaEnderecoAlternativo.ContaItens() > 0)

            prListaEnderecoAlternativo.ItemMenu("btnDesativar").Enabled = (prListaEnderecoAlternativo.ContaItens() > 0 _
                AndAlso Not prListaEnderecoAlternativo.ItemEDSelecionado Is Nothing _
                AndAlso CType(prListaEnderecoAlternativo.ItemEDSelecionado, ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED).indAtivo.Equals("S"))
        Catch Exception As System.Exception
            CFunGen.TrataErro(Exception)
        End Try
    End Sub

    ''' <summary>
    ''' texto carries the clicked item's name; any name not listed here does nothing.
    ''' </summary>
    Private Sub prListaEnderecoAlternativo_MenuClick(ByRef texto As String) Handles prListaEnderecoAlternativo.MenuClick
        Try
            Select Case texto
                Case "btnNovo"
                    Me.Novo()
                Case "btnDetalhes"
                    Me.Detalhes()
                Case "btnDesativar"
                    Me.Desativar()
            End Select
        Catch Exception As Exception
            CFunGen.TrataErro(Exception)
        End Try
    End Sub

    Private Sub Desativar()
        Dim lorefGpnEnderecoAlternativoRNImpl As ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient = Nothing
        Try
            Dim loEnd As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
            lorefGpnEnderecoAlternativoRNImpl = New ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient( _
                ZALVORO.CGpnGen.GetBind, _
                ZALVORO.CGpnGen.GetEndpointAddress("GpnEnderecoAlternativo"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(lorefGpnEnderecoAlternativoRNImpl)

            ' The selected entity is sent as is. The row is refreshed in place, and success
            ' reported, only when the returned entity is non-null with indAtivo "N".
            loEnd = lorefGpnEnderecoAlternativoRNImpl.desativa(prListaEnderecoAlternativo.ItemEDSelecionado)

            If Not loEnd Is Nothing AndAlso loEnd.indAtivo.Equals("N") Then
                prListaEnderecoAlternativo.AtualizaElemento(loEnd, prListaEnderecoAlternativo.LinhaSelecionada, True)
                goGeral.FunGen.Aviso("Endereço Alternativo desativado com sucesso.")
            End If
        Catch Exception As Exception
            CFunGen.TrataErro(Exception)
        Finally
            ZALVORO.CGpnGen.FechaCliente(lorefGpnEnderecoAlternativoRNImpl)
        End Try
    End Sub

    Private Sub Detalhes()
        Try
            Dim loFrm As frmEnderecoAlternativo
            ' The details form is built around the selected entity and is disposed once the modal
            ' dialog closes.
            loFrm = New frmEnderecoAlternativo(prListaEnderecoAlternativo.ItemEDSelecionado)
            loFrm.ShowDialog()
            loFrm.Dispose()
        Catch Exception As Exception
            CFunGen.TrataErro(Exception)
        End Try
    End Sub

    Private Sub Novo()
        Try
            Dim loFrm As New frmEnderecoAlternativo
            Dim loEnd As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED

            ' CarregaForm returns the entity to add; a Nothing result adds no row.
            loEnd = loFrm.CarregaForm()
            loFrm.Dispose()

            If Not loEnd Is Nothing Then
                prListaEnderecoAlternativo.AddElemento(loEnd, True)
            End If
        Catch Exception As Exception
            CFunGen.TrataErro(Exception)
        End Try
    End Sub

End Class
