Imports ZALVORO

''' <summary>
''' The texts of the documents (Tabelas → Texto): list, add, edit and see them in frmCadastroTexto;
''' also the picker of a text of one type (SelecionarTexto).
''' </summary>
Public Class frmListaTexto
    Inherits Form

    Private WithEvents prLista As New JalsaRia.prLista With {.Dock = DockStyle.Fill, .BotoesFecharAjuda = True, .BotoesLaterais = True, .LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno}
    ''' <summary>
    ''' Type of text the list is filtered by; 0 lists texts of any type. SelecionarTexto sets it
    ''' before Localizar runs again.
    ''' </summary>
    Private miCodTipoTexto As Integer = 0
    ''' <summary>
    ''' Set only when OK is clicked, so it stays Nothing when the picker is closed any other way.
    ''' </summary>
    Private moTextoSelecionado As GpnTextoWS.textoED

    Public Sub New()
        Me.Text = "Texto"
        Me.ClientSize = New Size(760, 420)
        prLista.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Descricao", .HeaderText = "Descrição", .DataPropertyName = "descricao", .Width = 250, .Visible = True})
        prLista.Colunas.Add(New JalsaRia.ColunaED With {.Name = "Texto", .HeaderText = "Texto", .DataPropertyName = "texto", .Width = 450, .Visible = True})
        prLista.AdicionaMenuItem("btnNovo", "Novo", True)
        prLista.AdicionaMenuItem("btnEditar", "Editar", True)
        prLista.AdicionaMenuItem("btnDetalhes", "Detalhes", True)
        Controls.Add(prLista)
        prLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "TEXTO", "I")
        prLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "TEXTO", "A")
        prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "TEXTO", "C")
        ' miCodTipoTexto is still 0 here, so the first listing holds the active texts of every
        ' type.
        Localizar()
    End Sub

    ''' <summary>
    ''' Lets the operator pick a text of type iCodTipoTexto (any type with 0); OK when one was
    ''' picked (TextoSelecionado).
    ''' </summary>
    Public Function SelecionarTexto(ByVal iCodTipoTexto As Integer) As DialogResult
        ' The type is stored before Localizar, so the list already built by New is read again with
        ' the type filter.
        miCodTipoTexto = iCodTipoTexto
        prLista.Dialogo = True
        prLista.BotaoOkTitulo = "OK"
        prLista.BotaoOkEnabled = True
        Localizar()
        goGeral.ShowForm(Me, True)
        ' Gives Cancel when OK was never clicked or when no textoED was selected at OK.
        Return IIf(moTextoSelecionado Is Nothing, DialogResult.Cancel, DialogResult.OK)
    End Function

    Public ReadOnly Property TextoSelecionado() As GpnTextoWS.textoED
        Get
            Return moTextoSelecionado
        End Get
    End Property

    Private Sub Localizar()
        prLista.LimpaLista()
        Using oServico As New GpnTextoWS.GpnTextoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnTexto"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Dim oFiltro As New GpnTextoWS.textoED With {.indAtivo = "S"}
            ' The type filter is sent only for a positive code, with its Specified flag set. For
            ' example, 3 becomes CShort(3), while 0 keeps the filter to indInativo "S" alone.
            ' CShort throws OverflowException above 32767.
            If miCodTipoTexto > 0 Then
                oFiltro.codGddTipoTexto = CShort(miCodTipoTexto)
                oFiltro.codGddTipoTextoSpecified = True
            End If
            Dim aTextos() As GpnTextoWS.textoED = oServico.listaPorTipoTexto(oFiltro, New GpnTextoWS.propriedadesLista)
            ' When the service returns Nothing, the list stays empty.
            If aTextos IsNot Nothing Then prLista.AddElemento(aTextos, True)
        End Using
        ' Refilling the list can leave no row selected, so Editar and Detalhes are checked again.
        HabilitarBotoes()
    End Sub

    Private Sub HabilitarBotoes()
        ' LinhaSelecionada is -1 when no row is selected.
        prLista.ItemMenu("btnEditar").Enabled = prLista.LinhaSelecionada > -1
        prLista.ItemMenu("btnDetalhes").Enabled = prLista.LinhaSelecionada > -1
    End Sub

    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia
        Try
            Localizar()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        HabilitarBotoes()
    End Sub

    Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick
        ' TryCast gives Nothing when no row is selected, and SelecionarTexto then returns Cancel.
        moTextoSelecionado = TryCast(prLista.ItemEDSelecionado, GpnTextoWS.textoED)
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            ' Novo gets this empty object. Editar and Detalhes fill it with a clone of the
            ' selected row, so the row is left unchanged unless CarregaForm returns True and
            ' Localizar reads the list again.
            Dim oTexto As New GpnTextoWS.textoED
            Select Case texto
                Case "btnNovo"
                    If (New frmCadastroTexto).CarregaForm(Geral.Permissoes.I, oTexto) Then Localizar()
                Case "btnEditar"
                    JalsaRia.CFunGen.ClonarObjeto(oTexto, prLista.ItemEDSelecionado)
                    If (New frmCadastroTexto).CarregaForm(Geral.Permissoes.EDITAR, oTexto) Then Localizar()
                Case "btnDetalhes"
                    JalsaRia.CFunGen.ClonarObjeto(oTexto, prLista.ItemEDSelecionado)
                    ' Detalhes only shows the text, so the list is never read again after it.
                    Call (New frmCadastroTexto).CarregaForm(Geral.Permissoes.DETALHAR, oTexto)
            End Select
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
