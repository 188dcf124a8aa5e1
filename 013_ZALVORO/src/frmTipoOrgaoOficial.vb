' A form for creating, editing or viewing one official body type record, chosen by the mode letter
' "I", "A" or "D" given to CarregaForm. CarregaForm keeps the record and mode, fills the fields
' outside insert mode, sets the title and which fields are read-only, then calls ShowForm. The OK
' handler validates the input, sends the record to the web service and sets mbOK before closing.
' Once ShowForm returns, CarregaForm hands the service's returned record back through its ByRef
' argument only when mbOK is set.
Imports JalsaRia

Public Class frmTipoOrgaoOficial


#Region "Atributos"

    Private mTipoOrgaoED As ZALVORO.GpnTipoOrgaoOficialWS.tipoOrgaoOficialED
    ''' <summary>
    ''' Set only after inclui or altera returns without throwing; CarregaForm reads it once the form
    ''' is closed.
    ''' </summary>
    Private mbOK As Boolean
    ''' <summary>
    ''' Mode letter: "I" insert, "A" edit, "D" details; with any other value the form is never shown
    ''' and False is returned.
    ''' </summary>
    Private msFuncao As String

#End Region

#Region "Métodos Públicos"

    Public Function CarregaForm(ByRef tipoOrgaoED As ZALVORO.GpnTipoOrgaoOficialWS.tipoOrgaoOficialED, ByVal sFuncao As String) As Boolean
        Try
            mTipoOrgaoED = tipoOrgaoED
            msFuncao = sFuncao

            If (Not tipoOrgaoED Is Nothing) Then
                mTipoOrgaoED = tipoOrgaoED
            End If

            ' Insert starts with empty fields; the other modes display the record that was passed
            ' in.
            If (Not msFuncao.Equals("I")) Then
                PopulaCampos()
            End If

            If (msFuncao.Equals("I")) Then
                Me.Text = "Novo Tipo Órgão Oficial"
                ' Status and audit fields are hidden on insert, where the status is forced to "S"
                ' on save.
                Me.prSituacao.Visible = False
                Me.prUltimaAlteracao.Visible = False
                Me.prOperador.Visible = False
                goGeral.ShowForm(Me, True)

            ElseIf (msFuncao.Equals("A")) Then
                Me.Text = "Editar Tipo Órgão Oficial"
                goGeral.ShowForm(Me, True)

            ElseIf (msFuncao.Equals("D")) Then
                Me.Text = "Detalhes Tipo Órgão Oficial"
                Me.PrOkCancelarAjuda1.OKText = "Fechar"
                prSigla.ReadOnly = True
                prDescricao.ReadOnly = True
                prSituacao.ReadOnly = True
                prUltimaAlteracao.ReadOnly = True
                prOperador.ReadOnly = True
                goGeral.ShowForm(Me, False)
            End If

            ' On cancel the caller's variable keeps its original reference; on success it receives
            ' the record returned by the service.
            If (mbOK) Then
                tipoOrgaoED = mTipoOrgaoED
            End If
            Return mbOK
        Catch Exc As Exception
            CFunGen.TrataErro(Exc)

        End Try
    End Function
#End Region

#Region "Métodos Privados"
    Private Sub PopulaCampos()
        Try
            If (Not mTipoOrgaoED Is Nothing) Then
                Me.prSigla.Text = mTipoOrgaoED.sigla
                Me.prDescricao.Text = mTipoOrgaoED.descricao
                ' Any indAtivo other than "S" shows as "Inativo"; the edit save maps this text
                ' back, so both strings must match.
                Me.prSituacao.Text = IIf(mTipoOrgaoED.indAtivo = "S", "Ativo", "Inativo")
                ' Audit fields are left blank when the record carries no controlePropriedades.
                If (Not mTipoOrgaoED.controlePropriedades Is Nothing) Then
                    Me.prUltimaAlteracao.Text = mTipoOrgaoED.controlePropriedades.ctrDthAtu
                    Me.prOperador.Text = mTipoOrgaoED.controlePropriedades.ctrUsuAtu
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim gpnTipoOrgaoOficialWS As ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient = Nothing
        Try
            Dim objeto As Object
            If Validar() Then

                ' A client is built for each click and gets session data through an Object
                ' variable; Finally closes it whether or not the call succeeds.
                gpnTipoOrgaoOficialWS = New ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient(GetBind, GetEndpointAddress("GpnTipoOrgaoOficial"))
                objeto = gpnTipoOrgaoOficialWS
                CGpnGen.gSubSetaDadosSessao(objeto)
                gpnTipoOrgaoOficialWS = CType(objeto, ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImplClient)
                ' The snapshot is taken before the field values are copied in, so a failed altera
                ' can restore the record the caller holds.
                Dim oAnterior As New ZALVORO.GpnTipoOrgaoOficialWS.tipoOrgaoOficialED
                CFunGen.ClonarObjeto(oAnterior, mTipoOrgaoED)
                mTipoOrgaoED.sigla = Me.prSigla.Text
                mTipoOrgaoED.descricao = Me.prDescricao.Text
                If (msFuncao.Equals("I")) Then
                    mTipoOrgaoED.indAtivo = "S"

                    mTipoOrgaoED = gpnTipoOrgaoOficialWS.inclui(mTipoOrgaoED)

                    goGeral.FunGen.Aviso("Tipo Órgão Oficial incluído com sucesso!", Nothing)
                ElseIf (msFuncao.Equals("A")) Then

                    ' Turns the displayed status back into "S" or "N".
                    mTipoOrgaoED.indAtivo = IIf(Me.prSituacao.Text = "Ativo", "S", "N")
                    Try
                        mTipoOrgaoED = gpnTipoOrgaoOficialWS.altera(mTipoOrgaoED)
                    Catch
                        CFunGen.ClonarObjeto(mTipoOrgaoED, oAnterior)
                        Throw
                    End Try

                    goGeral.FunGen.Aviso("Tipo Órgão Oficial alterado com sucesso!", Nothing)
                End If
                mbOK = True
                Me.Close()
            End If
        Catch Exc As Exception
            CFunGen.TrataErro(Exc)
        Finally
            FechaCliente(gpnTipoOrgaoOficialWS)
        End Try
    End Sub

    Private Function Validar() As Boolean
        Try
            ' In details mode OK reads "Fechar", so it only closes the form and returns False,
            ' skipping any save.
            If msFuncao = "D" Then
                Me.Close()
                Return False
            ElseIf prDescricao.Text = "" Then
                goGeral.FunGen.Aviso("Campo Descrição deve ser informado.", Nothing)
                Return False
            ElseIf prSigla.Text = "" Then
                goGeral.FunGen.Aviso("Campo Sigla deve ser informado.", Nothing)
                Return False
            End If
            Return True
        Catch e As Exception
            CFunGen.TrataErro(e)
        End Try
    End Function
#End Region

End Class
