' A Windows form lists closure reasons of type 2 ("Manual") for penalty proceedings, fetched from
' a web service client, and lets the user create, view, edit or deactivate them from the list
' control's menu. The constructor sets each menu item's permission and opens a client with session
' data. It then asks the service for the type-2 records, writes one grid row per record with that
' record object attached, and closes the client. Menu clicks open the detail form in mode "I", "D"
' or "A", or call the service's deactivate, then rewrite the affected row from the resulting
' object. Edit and Deactivate stay enabled only while the selected record is active ("S").
Imports JalsaRia
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnMotivoEncerramentoPenalidadeWS


Public Class frmListaMotEncerramentoProcPen

    Public Sub New()

        ' This call is required by Windows Form Designer.
        InitializeComponent()

        ' The client is declared before the Try so the Finally block can reach it and close it.
        Dim objMotEncerProcPen As GpnMotivoEncerramentoPenalidadeRNImplClient
        Dim lista() As motivoEncerramentoPenalidadeED
        Try

            ' New, Edit and Deactivate depend on team membership, while Details depends on a "C"
            ' permission for "MOT-ENC-PROC" under "GPN".
            Me.PrLista1.ItemMenu("btnNovo").TemPermissao() = ZALVORO.CGpnGen.EquipeGPN
            Me.PrLista1.ItemMenu("btnDetalhes").TemPermissao() = goGeral.PossuiPerm("GPN", "MOT-ENC-PROC", "C")
            Me.PrLista1.ItemMenu("btnEditar").TemPermissao() = ZALVORO.CGpnGen.EquipeGPN
            Me.PrLista1.ItemMenu("btnDesativar").TemPermissao() = ZALVORO.CGpnGen.EquipeGPN
            objMotEncerProcPen = New GpnMotivoEncerramentoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoEncerramentoPenalidade"))
            ' Session data is applied to the client before any service call is made.
            Call ZALVORO.CGpnGen.gSubSetaDadosSessao(objMotEncerProcPen)

            Dim propriedades1 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED()
            Dim propriedades2 As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.propriedadesLista = New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.propriedadesLista()

            propriedades1.tpEncerramento = 2
            ' In generated service proxies the Specified flag marks the field as set; without it
            ' the type-2 filter would not be sent.
            propriedades1.tpEncerramentoSpecified = True
            lista = objMotEncerProcPen.lista(propriedades1, propriedades2)

            ' A Nothing or empty result leaves every item button disabled, and only New is enabled
            ' below.
            If Not lista Is Nothing AndAlso lista.Length > 0 Then
                ' The row index starts at 0 and follows the order of the returned records.
                Dim i As Integer = 0
                For Each motEncerr As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED In lista
                    PrLista1.AdicionaRegistro("descricao", i, motEncerr.descricao)
                    ' Any type other than 2 shows an empty cell.
                    PrLista1.AdicionaRegistro("tipoEncerramento", i, IIf(motEncerr.tpEncerramento = 2, "2-Manual", ""))
                    PrLista1.AdicionaRegistro("situacao", i, IIf(motEncerr.indAtivo = "S", "Ativo", "Inativo"))
                    PrLista1.AdicionaRegistro("ultimaAlteracao", i, motEncerr.controlePropriedades.ctrDthAtu.ToString)
                    PrLista1.AdicionaRegistro("operador", i, motEncerr.controlePropriedades.ctrOrgAtu & "/" & motEncerr.controlePropriedades.ctrUsuAtu)
                    ' The record is stored on its row so that ItemEDSelecionado can hand it back
                    ' to the menu handlers.
                    PrLista1.ItemED(i) = motEncerr
                    i += 1
                Next motEncerr


                Me.PrLista1.ItemMenu("btnDetalhes").Enabled = True
                Me.PrLista1.ItemMenu("btnExcluir").Enabled = True
                ' The comparison is case-sensitive, and a Nothing indAtivo gives False, so only an
                ' exact "S" enables Deactivate and Edit.
                Me.PrLista1.ItemMenu("btnDesativar").Enabled = "S".Equals(Me.PrLista1.ItemEDSelecionado.indAtivo)
                Me.PrLista1.ItemMenu("btnEditar").Enabled = "S".Equals(Me.PrLista1.ItemEDSelecionado.indAtivo)
            Else
                Me.PrLista1.ItemMenu("btnEditar").Enabled = False
                Me.PrLista1.ItemMenu("btnDetalhes").Enabled = False
                Me.PrLista1.ItemMenu("btnExcluir").Enabled = False
                Me.PrLista1.ItemMenu("btnDesativar").Enabled = False
            End If

            Me.PrLista1.ItemMenu("btnNovo").Enabled = True
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        Finally
            ' The client is closed whether the listing succeeded or failed.
            ZALVORO.CGpnGen.FechaCliente(objMotEncerProcPen)
        End Try
    End Sub

#Region "Menu da lista"
    ''' <summary>
    ''' texto carries the clicked item's name. Each click builds a fresh detail form and a fresh
    ''' type-2 object, and Details, Edit and Deactivate replace that object with the selected
    ''' record.
    ''' </summary>
    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Dim formmotivoEncerrProcPen As New frmMotEncerramentoProcPen
            ' A new motive is of type 2 (manual), the type this list asks for.
            Dim motivoEncerrProcPen As New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED With {.tpEncerramento = 2, .tpEncerramentoSpecified = True}

            Select Case texto
                Case "btnNovo"
                    ' CarregaForm returns True on confirmation. The row is then written from the
                    ' object that was passed in, so what the form stored in it is what appears.
                    If formmotivoEncerrProcPen.CarregaForm(motivoEncerrProcPen, "I") Then
                        ' The current row count is the next free index: with rows 0 to 2 present,
                        ' Ind is 3, and the new row is appended after the last one.
                        Dim Ind As Integer = Me.PrLista1.DgvListaNroRegistros
                        ' These five columns and the ItemED assignment repeat the constructor's
                        ' layout, so they must change together.
                        Me.PrLista1.AdicionaRegistro("descricao", Ind, motivoEncerrProcPen.descricao)
                        Me.PrLista1.AdicionaRegistro("tipoEncerramento", Ind, IIf(motivoEncerrProcPen.tpEncerramento = 2, "2-Manual", ""))
                        Me.PrLista1.AdicionaRegistro("situacao", Ind, IIf(motivoEncerrProcPen.indAtivo = "S", "Ativo", "Inativo"))
                        Me.PrLista1.AdicionaRegistro("ultimaAlteracao", Ind, motivoEncerrProcPen.controlePropriedades.ctrDthAtu.ToString)
                        Me.PrLista1.AdicionaRegistro("operador", Ind, motivoEncerrProcPen.controlePropriedades.ctrOrgAtu & "/" & motivoEncerrProcPen.controlePropriedades.ctrUsuAtu)
                        Me.PrLista1.ItemED(Ind) = motivoEncerrProcPen
                    End If


                Case "btnDetalhes"
                    motivoEncerrProcPen = Me.PrLista1.ItemEDSelecionado
                    ' The result is ignored because viewing details never changes the row.
                    formmotivoEncerrProcPen.CarregaForm(motivoEncerrProcPen, "D")

                Case "btnEditar"
                    motivoEncerrProcPen = Me.PrLista1.ItemEDSelecionado
                    If formmotivoEncerrProcPen.CarregaForm(motivoEncerrProcPen, "A") Then
                        ' Editing overwrites the selected row in place rather than appending a new
                        ' one.
                        Dim Ind As Integer = Me.PrLista1.LinhaSelecionada
                        Me.PrLista1.AdicionaRegistro("descricao", Ind, motivoEncerrProcPen.descricao)
                        Me.PrLista1.AdicionaRegistro("tipoEncerramento", Ind, IIf(motivoEncerrProcPen.tpEncerramento = 2, "2-Manual", ""))
                        Me.PrLista1.AdicionaRegistro("situacao", Ind, IIf(motivoEncerrProcPen.indAtivo = "S", "Ativo", "Inativo"))
                        Me.PrLista1.AdicionaRegistro("ultimaAlteracao", Ind, motivoEncerrProcPen.controlePropriedades.ctrDthAtu.ToString)
                        Me.PrLista1.AdicionaRegistro("operador", Ind, motivoEncerrProcPen.controlePropriedades.ctrOrgAtu & "/" & motivoEncerrProcPen.controlePropriedades.ctrUsuAtu)
                        Me.PrLista1.ItemED(Ind) = motivoEncerrProcPen
                    End If

                Case "btnDesativar"
                    ' Each deactivation uses its own client, and the inner Finally closes it even
                    ' when the user answers No.
                    Dim objMotEncProcPen As New GpnMotivoEncerramentoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoEncerramentoPenalidade"))
                    Try
                    Call ZALVORO.CGpnGen.gSubSetaDadosSessao(objMotEncProcPen)
                    Dim msgRemover As System.Windows.Forms.DialogResult
                    msgRemover = MsgBox("O motivo de encerramento de processo penalidade manual será desativado. Confirma?", MsgBoxStyle.YesNo)
                    If msgRemover = Windows.Forms.DialogResult.Yes Then
                        motivoEncerrProcPen = Me.PrLista1.ItemEDSelecionado
                        ' The object returned by desativa replaces the selection, so the row shows
                        ' the state and audit fields the service sent back.
                        motivoEncerrProcPen = objMotEncProcPen.desativa(motivoEncerrProcPen)
                        goGeral.FunGen.Aviso("Motivo Encerramento Penalidade desativado com sucesso!")
                        Dim Ind As Integer = Me.PrLista1.LinhaSelecionada
                        Me.PrLista1.AdicionaRegistro("descricao", Ind, motivoEncerrProcPen.descricao)
                        Me.PrLista1.AdicionaRegistro("tipoEncerramento", Ind, IIf(motivoEncerrProcPen.tpEncerramento = 2, "2-Manual", ""))
                        Me.PrLista1.AdicionaRegistro("situacao", Ind, IIf(motivoEncerrProcPen.indAtivo = "S", "Ativo", "Inativo"))
                        Me.PrLista1.AdicionaRegistro("ultimaAlteracao", Ind, motivoEncerrProcPen.controlePropriedades.ctrDthAtu.ToString)
                        Me.PrLista1.AdicionaRegistro("operador", Ind, motivoEncerrProcPen.controlePropriedades.ctrOrgAtu & "/" & motivoEncerrProcPen.controlePropriedades.ctrUsuAtu)
                        Me.PrLista1.ItemED(Ind) = motivoEncerrProcPen
                    End If
                    Finally
                        ZALVORO.CGpnGen.FechaCliente(objMotEncProcPen)
                    End Try
            End Select
        Catch ex As Exception
            ' An error from any case, including desativa, is passed to TrataErro and leaves the
            ' row as it was.
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the list asks for its menu state. With no selection, both Deactivate and Edit are
    ''' disabled, and other items keep their state.
    ''' </summary>
    Private Sub PrLista1_HabilitaItensMenuLista() Handles PrLista1.HabilitaItensMenuLista
        Try
            If Not Me.PrLista1.ItemEDSelecionado Is Nothing Then
                Me.PrLista1.ItemMenu("btnDesativar").Enabled = "S".Equals(Me.PrLista1.ItemEDSelecionado.indAtivo)
                Me.PrLista1.ItemMenu("btnEditar").Enabled = "S".Equals(Me.PrLista1.ItemEDSelecionado.indAtivo)
            Else
                Me.PrLista1.ItemMenu("btnDesativar").Enabled = False
                Me.PrLista1.ItemMenu("btnEditar").Enabled = False
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region


End Class
