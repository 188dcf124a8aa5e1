' Runs a modal dialog that inserts, edits or shows one vocative-recipient record, chosen by a mode
' code: "I" insert, "A" edit, "D" detail. CarregaForm stores the record and mode, fills the fields
' unless inserting, sets the title and read-only state, then shows the form. The OK handler
' validates, copies the field text into the record, calls the web service's inclui or altera,
' takes the service's reply as the record, sets mbOK and closes. After the form closes,
' CarregaForm hands the record back only when mbOK is set.
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports JalsaRia.CFunGen
Imports ZALVORO.GpnDestinatarioVocativoWS

Public Class frmDestinatarioVocativo
    ''' <summary>
    ''' Record being shown; the caller must pass one even in insert mode, because the OK handler
    ''' reads and writes its fields.
    ''' </summary>
    Private mDestVocativoED As GpnDestinatarioVocativoWS.destinatarioVocativoED
    ''' <summary>
    ''' Set only after inclui or altera succeeds; CarregaForm reads it after the form closes.
    ''' </summary>
    Private mbOK As Boolean
    Private msFuncao As String

#Region "Metodos"
    ''' <summary>
    ''' ByRef so the caller's variable receives the record returned by the service; returns False
    ''' when the form closes without saving.
    ''' </summary>
    Public Function CarregaForm(ByRef destVocativoED As GpnDestinatarioVocativoWS.destinatarioVocativoED, _
                                 ByVal sFuncao As String) As Boolean
        Try
            'Preenchimento das variaveis locais do formulario
            mDestVocativoED = destVocativoED
            msFuncao = sFuncao

            'Caso tenha registro para edição
            If destVocativoED IsNot Nothing Then
                mDestVocativoED = destVocativoED
            End If

            'Popula os campos informados
            If Not (msFuncao.Equals("I")) Then
                'Preenche os campos do form
                PopulaCampos()
            End If


            'Faz configurações extras de campos ou objetos e exibe o form
            If msFuncao.Equals("I") Then
                Me.Text = "Novo Destinatário Vocativo"
                Me.prSituacao.Visible = False
                Me.prUltimaAlteracao.Visible = False
                Me.prOperador.Visible = False
                goGeral.ShowForm(Me, True)
            ElseIf msFuncao.Equals("A") Then
                Me.Text = "Editar Destinatário Vocativo"
                'Exibe o form constando os dados do registro
                goGeral.ShowForm(Me, True)
            ElseIf msFuncao.Equals("D") Then
                Me.Text = "Detalhes Destinatário Vocativo"
                Me.PrOkCancelarAjuda1.OKText = "Fechar"
                'no caso da detalhe seta tudo como Somente Leitura
                Me.prVocativo.ReadOnly = True
                Me.prDestinatario.ReadOnly = True
                Me.prSituacao.ReadOnly = True
                Me.prUltimaAlteracao.ReadOnly = True
                Me.prOperador.ReadOnly = True
                goGeral.ShowForm(Me, False)
            End If

            'Retorna mDestVocativoED para o chamador do form
            If mbOK Then
                destVocativoED = mDestVocativoED
            End If

            'Retorna valor OK
            Return mbOK
        Catch ex As Exception
            ' Execution falls through, so the function returns False.
            TrataErro(ex)
        End Try
    End Function


    Private Sub PopulaCampos()
        Try
            If mDestVocativoED IsNot Nothing Then
                Me.prVocativo.Text = mDestVocativoED.vocativo
                Me.prDestinatario.Text = mDestVocativoED.destinatario
                ' Only "S" shows Ativo; any other value, including Nothing, shows Inativo.
                Me.prSituacao.Text = IIf(mDestVocativoED.indAtivo = "S", "Ativo", "Inativo")

                If (mDestVocativoED.controlePropriedades IsNot Nothing) Then
                    'Preenche campos de controle caso diferentes de nulo
                    Me.prUltimaAlteracao.Text = mDestVocativoED.controlePropriedades.ctrDthAtu
                    Me.prOperador.Text = mDestVocativoED.controlePropriedades.ctrUsuAtu
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Eventos"

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            If Validar() Then
                'Chama o WS
                Dim client As New GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnDestinatarioVocativo"))
                Try
                    'envia o Id da sessao
                    Dim ioBind As Object = client
                    gSubSetaDadosSessao(ioBind)
                    client = DirectCast(ioBind, GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImplClient)

                    ' Earlier values are kept so a failed service call can put them back.
                    Dim sVocativoAnt As String = mDestVocativoED.vocativo
                    Dim sDestinatarioAnt As String = mDestVocativoED.destinatario
                    Dim sIndAtivoAnt As String = mDestVocativoED.indAtivo
                    mDestVocativoED.vocativo = Me.prVocativo.Text
                    mDestVocativoED.destinatario = Me.prDestinatario.Text

                    Try
                        'Insere ou Altera conforme o flag msFuncao
                        If msFuncao.Equals("I") Then
                            ' New records always start active, whatever the situation field shows.
                            mDestVocativoED.indAtivo = "S"
                            mDestVocativoED = client.inclui(mDestVocativoED)
                            goGeral.FunGen.Aviso("Destinatário Vocativo incluído com sucesso!", Nothing)
                        ElseIf msFuncao.Equals("A") Then
                            ' Inverse of the mapping in PopulaCampos: the exact text "Ativo" gives
                            ' "S", any other text gives "N".
                            mDestVocativoED.indAtivo = IIf(Me.prSituacao.Text = "Ativo", "S", "N")
                            mDestVocativoED = client.altera(mDestVocativoED)
                            goGeral.FunGen.Aviso("Destinatário Vocativo alterado com sucesso!", Nothing)
                        End If
                    Catch
                        ' Rolls back the fields changed above so the held record keeps its earlier
                        ' values, then rethrows to the outer handler, leaving mbOK False and the
                        ' form open.
                        mDestVocativoED.vocativo = sVocativoAnt
                        mDestVocativoED.destinatario = sDestinatarioAnt
                        mDestVocativoED.indAtivo = sIndAtivoAnt
                        Throw
                    End Try
                    'Variavel mbOK com valor true
                    mbOK = True

                    'Fecha o formulário
                    Me.Close()
                Finally
                    ' Runs on success and on failure, so the client is closed even when the save
                    ' throws.
                    CGpnGen.FechaCliente(client)
                End Try
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Validações"
    Private Function Validar() As Boolean
        Try
            ' In detail mode the OK button reads Fechar, so it closes the form and returns False,
            ' skipping the service call and leaving mbOK False.
            If msFuncao = "D" Then
                Me.Close()
                Return False
            End If

            ' Only an empty string is rejected; text of spaces passes.
            If (Me.prVocativo.Text = "") Then
                goGeral.FunGen.Aviso("Campo Vocativo deve ser informado.", Nothing)
                Return False
            End If

            If (Me.prDestinatario.Text = "") Then
                goGeral.FunGen.Aviso("Campo Descrição deve ser informado.", Nothing)
                Return False
            End If

            Return True

        Catch ex As Exception
            ' Falls through, so an error returns False and nothing is saved.
            TrataErro(ex)
        End Try
    End Function
#End Region

End Class
