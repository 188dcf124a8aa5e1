Imports JalsaRia.CFunGen
Imports ZALVORO
Imports ZALVORO.CGpnGen

Partial Public Class frmCadastroTexto
    ''' <summary>
    ''' Working record that is edited and sent to the service; CarregaForm passes it to ClonarObjeto
    ''' together with the caller's record.
    ''' </summary>
    Private mTextoED As GpnTextoWS.textoED
    ''' <summary>
    ''' Caller's original record reference, read only for its nroIntTextoTipoDoc when associating.
    ''' </summary>
    Private moTextoED As GpnTextoWS.textoED
    Private pFuncao As Geral.Permissoes
    Private bSalvou As Boolean = False
    ''' <summary>
    ''' Zero or below means no document-type association is attempted after altera.
    ''' </summary>
    Private moNroIntTipoDoc As Long = 0

    Private Function ValidaTela() As Boolean
        Try
            ' Checks run in order and stop at the first failure, so only one message is shown per
            ' OK click.
            If ddlTipoTexto.SelectedIndex < 0 Then
                goGeral.FunGen.Aviso("O tipo de texto deve ser informado.", ddlTipoTexto)
                Return False
            End If
            If txtDescricao.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("A descrição deve ser informado.", txtDescricao)
                Return False
            End If
            If prTexto.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("O texto deve ser informado.", prTexto)
                Return False
            End If
            Return True
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            If ValidaTela() Then
                If pFuncao = Geral.Permissoes.I Then mTextoED = New GpnTextoWS.textoED
                With mTextoED
                    ddlTipoTexto.ValueCol = 1
                    ' Value is converted to Int32 and then narrowed with CShort, so a code above
                    ' 32767 throws and reaches TrataErro before anything is saved.
                    .codGddTipoTexto = CShort(Convert.ToInt32(ddlTipoTexto.Value))
                    .codGddTipoTextoSpecified = True
                    .descricao = txtDescricao.Text.Trim
                    .texto = prTexto.Text.Trim
                End With
                Using loTexto As New GpnTextoWS.GpnTextoRNImplClient(GetBind, GetEndpointAddress("GpnTexto"))
                    gSubSetaDadosSessao(loTexto)
                    If pFuncao = Geral.Permissoes.I Then
                        mTextoED.indAtivo = "S"
                        mTextoED = loTexto.inclui(mTextoED)
                        goGeral.FunGen.Aviso("Texto incluido com sucesso.", Nothing)
                    ElseIf pFuncao = Geral.Permissoes.A Then
                        mTextoED = loTexto.altera(mTextoED)
                        If moNroIntTipoDoc > 0 Then
                            Dim loTpDoc As New GpnTipoDocumentoWS.textoED
                            Using loTipoDocumento As New GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(GetBind, GetEndpointAddress("GpnTipoDocumento"))
                                gSubSetaDadosSessao(loTipoDocumento)
                                ClonarObjeto(loTpDoc, mTextoED)
                                loTpDoc.nroIntTipoDoc = CType(moNroIntTipoDoc, Integer)
                                loTpDoc.nroIntTipoDocSpecified = True
                                ' Sends the existing association number only when the original
                                ' record has one, so a record without one gets a new association.
                                If moTextoED.nroIntTextoTipoDoc > 0 Then
                                    loTpDoc.nroIntTextoTipoDoc = moTextoED.nroIntTextoTipoDoc
                                    loTpDoc.nroIntTextoTipoDocSpecified = True
                                End If
                                ' The success message is only shown when associarTexto returns
                                ' something other than Nothing.
                                If Not loTipoDocumento.associarTexto(loTpDoc) Is Nothing Then goGeral.FunGen.Aviso("Texto incluido e associado com sucesso.", Nothing)
                            End Using
                        Else
                            goGeral.FunGen.Aviso("Texto incluido com sucesso.", Nothing)
                        End If
                    End If
                End Using
                ' bSalvou is only set after the service calls return without throwing; on an
                ' exception the form stays open.
                bSalvou = True
                Me.Close()
            End If
        Catch ex As System.Exception
            TrataErro(ex)
        End Try
    End Sub

    Public Function CarregaForm(ByVal permissoes As Geral.Permissoes, ByRef oTextoED As GpnTextoWS.textoED) As Boolean
        Try
            goMontaCombo.MontaComboTipoTexto(ddlTipoTexto)
            ddlTipoTexto.ValueCol = 1
            mTextoED = New GpnTextoWS.textoED
            moTextoED = oTextoED
            ClonarObjeto(mTextoED, oTextoED)
            pFuncao = permissoes

            If permissoes <> Geral.Permissoes.I Then
                ddlTipoTexto.Value = mTextoED.codGddTipoTexto
                txtDescricao.Text = mTextoED.descricao
                ' Stored line breaks are LF only and are rejoined with CRLF for the control, e.g.
                ' "a" LF "b" splits into two items and becomes "a" CRLF "b".
                Dim aLinhas() As String = mTextoED.texto.Split(CChar(vbLf))
                If Not aLinhas Is Nothing AndAlso aLinhas.Length > 0 Then
                    prTexto.Text = aLinhas(0)
                    If aLinhas.Length > 1 Then
                        For i As Integer = 1 To aLinhas.Length - 1
                            prTexto.Text = prTexto.Text & vbCrLf & aLinhas(i)
                        Next
                    End If
                End If
            End If

            If permissoes = Geral.Permissoes.I Or permissoes = Geral.Permissoes.A Then
                goGeral.ShowForm(Me, True)
            Else
                ddlTipoTexto.ReadOnly = True
                txtDescricao.ReadOnly = True
                prTexto.ReadOnly = True
                Me.PrOkCancelarAjuda.ReadOnly = True

                goGeral.ShowForm(Me, False)
            End If

            ' The caller's ByRef variable is replaced only after a save, so after a cancel it
            ' still holds the original object.
            If bSalvou Then oTextoED = mTextoED
            Return bSalvou
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Sets moNroIntTipoDoc before delegating, so the association step in the OK handler can see
    ''' it.
    ''' </summary>
    Public Function CarregaForm(ByVal permissoes As Geral.Permissoes, ByRef oTextoED As GpnTextoWS.textoED, ByVal nroIntTipoDoc As Long) As Boolean
        Try
            moNroIntTipoDoc = nroIntTipoDoc
            Return CarregaForm(permissoes, oTextoED)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function
End Class
