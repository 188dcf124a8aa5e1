' A list screen that searches, creates and deletes stage conciliation records through a remote
' service client. The search handler builds a filter record from the screen fields with
' ValidaCriterios, sends it to the service's lista call, and fills the grid, or shows a warning
' when nothing comes back. Delete sends the selected record to exclui and then reruns the search
' so the grid shows the current data. Permissions for the new and delete buttons are set once in
' the constructor.
Imports JalsaRia
Imports ZALVORO
Imports ZALVORO.GpnConciliacaoEtapasWS
Imports System.ServiceModel

Public Class frmListaConciliacaoEtapas

    Sub New()
        InitializeComponent()

        ' Permissions are checked only here, so they stay as they were when the form was built.
        Me.prConciliacaoEtapas.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "CONCILIAETAPAS", "I", Nothing)
        Me.prConciliacaoEtapas.ItemMenu("btnExcluir").TemPermissao = goGeral.PossuiPerm("GPN", "CONCILIAETAPAS", "E", Nothing)
    End Sub

    Private Sub prConciliacaoEtapas_BotaoLocalizarEnvia() Handles prConciliacaoEtapas.BotaoLocalizarEnvia
        Try
            Dim oED As conciliacaoEtapasED = New conciliacaoEtapasED
            ' The grid is cleared before the filters are built, so an error while building them
            ' leaves an empty list instead of old rows.
            prConciliacaoEtapas.LimpaLista()
            ' The record created above is replaced by the filter record that ValidaCriterios
            ' returns.
            oED = ValidaCriterios()

            Using oRN As GpnConciliacaoEtapasRNImplClient = New GpnConciliacaoEtapasRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnConciliacaoEtapas"))
                ' Session data is set on each new client before any call, and both search and
                ' delete repeat this step.
                CGpnGen.gSubSetaDadosSessao(oRN)
                Dim arrayED() As conciliacaoEtapasED = oRN.lista(oED, New propriedadesLista())

                ' A Nothing result means no matches and produces the warning instead of rows.
                If (Not arrayED Is Nothing) Then
                    prConciliacaoEtapas.AddElemento(arrayED, True)
                    prConciliacaoEtapas.AjustaColunas()
                Else
                    goGeral.FunGen.Aviso("Nenhum registro encontrado.", Nothing)
                End If
            End Using
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prConciliacaoEtapas_HabilitaItensMenuLista() Handles prConciliacaoEtapas.HabilitaItensMenuLista
        Try
            ' Delete is enabled only when a row index of zero or more is selected and that row
            ' holds a record, so an index of -1 disables it.
            prConciliacaoEtapas.ItemMenu("btnExcluir").Enabled = prConciliacaoEtapas.LinhaSelecionada >= 0 AndAlso Not prConciliacaoEtapas.ItemEDSelecionado Is Nothing
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prConciliacaoEtapas_MenuClick(ByRef texto As String) Handles prConciliacaoEtapas.MenuClick
        Try
            Select Case texto
                Case "btnNovo"
                    Me.Cursor = Cursors.WaitCursor
                    Dim frm As frmConciliacaoEtapas = New frmConciliacaoEtapas()
                    ' The wait cursor covers only the creation of the form and is reset before the
                    ' form is shown.
                    Me.Cursor = Cursors.Default
                    goGeral.ShowForm(frm, True)
                Case "btnExcluir"
                    Me.Excluir()
            End Select
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Excluir()
        Try
            Using oRN As GpnConciliacaoEtapasRNImplClient = New GpnConciliacaoEtapasRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnConciliacaoEtapas"))
                CGpnGen.gSubSetaDadosSessao(oRN)
                ' The cast relies on the grid holding conciliacaoEtapasED items.
                Dim oED As conciliacaoEtapasED = CType(prConciliacaoEtapas.ItemEDSelecionado, conciliacaoEtapasED)

                oRN.exclui(oED)
                ' The search runs again with the current screen filters to refresh the grid after
                ' the delete.
                Me.prConciliacaoEtapas_BotaoLocalizarEnvia()
            End Using
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub


    Private Function ValidaCriterios() As conciliacaoEtapasED
        Try
            Dim oED As conciliacaoEtapasED = New conciliacaoEtapasED()
            Dim sCriterios As System.Text.StringBuilder = New System.Text.StringBuilder()

            ' Each filter is set only when its field has a value, so an empty UF or a code of zero
            ' or less is not sent as a filter.
            If Me.prUF.Value <> String.Empty Then
                oED.uf = prUF.Value
                sCriterios.AppendLine("UF: " & Me.prUF.Text)
            End If

            If prCodBcaRS.TextValor > 0 Then
                oED.codEtapaBcaRS = CInt(prCodBcaRS.TextValor)
                ' The Specified flags mark the integer fields as filled, so the serializer sends
                ' them.
                oED.codEtapaBcaRSSpecified = True
                sCriterios.AppendLine("Cód. Etapa BCA / RS: " & prCodBcaRS.Text)
            End If

            If prCodBcaUF.TextValor > 0 Then
                oED.codEtapaBcaUF = CInt(prCodBcaUF.TextValor)
                oED.codEtapaBcaUFSpecified = True
                sCriterios.AppendLine("Cód. Etapa BCA / UF: " & prCodBcaUF.Text)
            End If

            ' Each applied filter adds one line to the summary, so UF plus one code gives two
            ' lines, and no filters give empty text.
            Me.prConciliacaoEtapas.BarraCriteriosInfoMsg = sCriterios.ToString()
            Return oED
        Catch ex As Exception
            ' The error is rethrown with the same message and the original as the inner exception,
            ' so the catch in the search handler reports it.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
End Class
