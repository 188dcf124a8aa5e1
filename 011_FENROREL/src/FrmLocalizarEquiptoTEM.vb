Imports PRInfraStr

Public Class FrmLocalizarEquiptoTEM

#Region "Métodos Privados/Sobrescritos"

    ''' <summary>
    ''' Consultar os detalhes do equipamento selecionado
    ''' </summary>
    Protected Overrides Sub Detalhes()
        ' A row must be selected. DirectCast throws if the selected item is not an equiptoED.
        Try                

            '--> Consultar detalhes
            Dim oEQ As Servidor.Webservices.ScaEquiptoWS.equiptoED = DirectCast(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)

            ' The detail view is read-only, so its dialog result is ignored and the grid is not
            ' reloaded.
            Dim oFrm As New FrmEquiptoTem(Util.Forms.SCA.FrmEquipto.TipoTela.Detalhes, oEQ.nroIntEquip)
            Call oFrm.CarregaForm()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Exibe a tela de inclusao de equipamento
    ''' </summary>
    Protected Overrides Sub Novo()
        Try
            ' Inclusion passes 0 as the key. Only on OK does the search rerun from the start, so
            ' the new record can appear.
            Dim x As New FrmEquiptoTem(Util.Forms.SCA.FrmEquipto.TipoTela.Inclusao, 0)
            If x.CarregaForm() = DialogResult.OK Then
                Call Localizar(False)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Abre o form de equipamento para edição. Quando OK, o datagrid é atualizado.
    ''' </summary>
    Protected Overrides Sub Editar()
        Try
            Dim oEQ As Servidor.Webservices.ScaEquiptoWS.equiptoED = DirectCast(Me.dtgEquiptos.ItemEDSelecionado, Servidor.Webservices.ScaEquiptoWS.equiptoED)

            Dim x As New FrmEquiptoTem(Util.Forms.SCA.FrmEquipto.TipoTela.Alteracao, oEQ.nroIntEquip)
            If x.CarregaForm() = DialogResult.OK Then
                Call Localizar(False)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


#End Region

End Class
