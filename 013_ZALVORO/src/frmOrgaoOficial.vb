''' <summary>
''' Insert ("I"), edit ("A") or detail ("D") of an official body (GpnVara): its type, description,
''' contact e-mail and the authorities that sign for it (added through frmAutoridadeOrgao).
''' </summary>
Public Class frmOrgaoOficial

#Region "Atributos"

    ''' <summary>
    ''' The record the form edits, never Nothing once CarregaForm starts; after a save it holds the
    ''' record the service returned, and after a failed edit it is restored from the snapshot taken
    ''' in the OK handler.
    ''' </summary>
    Private mVaraED As GpnVaraWS.varaED
    ''' <summary>
    ''' Stays False until a service call in the OK handler returns, and CarregaForm reads it once
    ''' ShowForm returns to decide its result.
    ''' </summary>
    Private mbOK As Boolean
    ''' <summary>
    ''' The mode code; a value other than "I", "A" or "D" shows no form, and CarregaForm then
    ''' returns False.
    ''' </summary>
    Private msFuncao As String

#End Region

#Region "Métodos Públicos"

    ''' <summary>
    ''' iTipoOrgao above 0 fixes the body's type; 0 lets the operator choose it. Returns True when
    ''' the body was saved, and then varaED is the record the service returned.
    ''' </summary>
    Public Function CarregaForm(ByRef varaED As GpnVaraWS.varaED, ByVal sFuncao As String, ByVal iTipoOrgao As Integer) As Boolean
        Try
            ' IIf evaluates both branches, so a new varaED is always built; when the caller passes
            ' a record, the form works on that same object rather than a copy.
            mVaraED = IIf(varaED Is Nothing, New GpnVaraWS.varaED, varaED)
            msFuncao = sFuncao

            goMontaCombo.MontaComboTipoOrgao(prTipoOrgao)
            ' For example, iTipoOrgao = 3 selects type 3 and locks the combo, while 0 or a
            ' negative value leaves the choice open.
            If iTipoOrgao > 0 Then
                prTipoOrgao.Value = iTipoOrgao
                prTipoOrgao.ReadOnly = True
            End If

            ' Insert mode starts blank; edit and detail modes load the record, including its
            ' authority list, before the form is shown.
            If (Not msFuncao.Equals("I")) Then
                PopulaCampos()
            End If

            If (msFuncao.Equals("I")) Then
                Me.Text = "Novo Órgão Oficial"
                prSituacao.Visible = False
                prUltimaAlteracao.Visible = False
                prOperador.Visible = False
                goGeral.ShowForm(Me, True)

            ElseIf (msFuncao.Equals("A")) Then
                Me.Text = "Editar Órgão Oficial"
                goGeral.ShowForm(Me, True)

            ElseIf (msFuncao.Equals("D")) Then
                Me.Text = "Detalhes Órgão Oficial"
                PrOkCancelarAjuda1.OKText = "Fechar"
                prTipoOrgao.ReadOnly = True
                prDescricao.ReadOnly = True
                prEmail.ReadOnly = True
                prSituacao.ReadOnly = True
                btnIncluirAutoridade.Enabled = False
                btnExcluirAutoridade.Enabled = False
                goGeral.ShowForm(Me, True)
            End If

            ' Only a saved record is handed back through the ByRef parameter; on cancel, varaED is
            ' left as the caller passed it.
            If (mbOK) Then
                varaED = mVaraED
            End If
            Return mbOK
        Catch Exc As Exception
            ' After the error is handled, the function ends without a Return and yields False.
            JalsaRia.CFunGen.TrataErro(Exc)
        End Try
    End Function

#End Region

#Region "Métodos Privados"

    Private Sub PopulaCampos()
        ' The type is loaded only when its Specified flag is set, so an unset type leaves the
        ' combo as CarregaForm left it.
        If mVaraED.nroIntTipoOrgaoOficialSpecified Then prTipoOrgao.Value = mVaraED.nroIntTipoOrgaoOficial
        prDescricao.Text = mVaraED.descricao
        prEmail.Text = mVaraED.emailContato
        ' Any indAtivo other than "S", including Nothing, shows as "Inativo"; the OK handler maps
        ' this text back to "S" or "N".
        prSituacao.Text = IIf(mVaraED.indAtivo = "S", "Ativo", "Inativo")
        If mVaraED.listaAutoridadeOrgao IsNot Nothing Then
            For Each oAutoridade As GpnVaraWS.autoridadeOrgaoED In mVaraED.listaAutoridadeOrgao
                lstAutoridades.Items.Add(New ItemAutoridade(oAutoridade))
            Next
        End If
        ' Without controlePropriedades, the last-change and operator fields stay empty.
        If mVaraED.controlePropriedades IsNot Nothing Then
            prUltimaAlteracao.Text = mVaraED.controlePropriedades.ctrDthAtu
            prOperador.Text = mVaraED.controlePropriedades.ctrUsuAtu
        End If
    End Sub

    Private Sub btnIncluirAutoridade_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIncluirAutoridade.Click
        Try
            Dim oFrm As New frmAutoridadeOrgao
            ' An authority is added only when the dialog reports success.
            If oFrm.CarregaForm() Then
                lstAutoridades.Items.Add(New ItemAutoridade(oFrm.Autoridade))
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnExcluirAutoridade_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcluirAutoridade.Click
        ' With no selection, SelectedIndex is -1 and nothing is removed.
        If lstAutoridades.SelectedIndex >= 0 Then lstAutoridades.Items.RemoveAt(lstAutoridades.SelectedIndex)
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim oWS As GpnVaraWS.GpnVaraRNImplClient = Nothing
        Try
            If Validar() Then
                oWS = New GpnVaraWS.GpnVaraRNImplClient(GetBind(), GetEndpointAddress("GpnVara"))
                Call gSubSetaDadosSessao(oWS)

                ' The snapshot is taken before the form's values are written into mVaraED, so a
                ' failed altera can put the record back as it was.
                Dim oAnterior As New GpnVaraWS.varaED
                JalsaRia.CFunGen.ClonarObjeto(oAnterior, mVaraED)
                mVaraED.nroIntTipoOrgaoOficial = prTipoOrgao.Value
                mVaraED.nroIntTipoOrgaoOficialSpecified = True
                mVaraED.tipoOrgaoOficialED = New GpnVaraWS.tipoOrgaoOficialED With {.nroIntTipoOrgaoOficial = prTipoOrgao.Value, .nroIntTipoOrgaoOficialSpecified = True, .descricao = prTipoOrgao.Text}
                mVaraED.descricao = prDescricao.Text
                mVaraED.emailContato = prEmail.Text
                Dim aAutoridades As New List(Of GpnVaraWS.autoridadeOrgaoED)
                ' The list replaces the record's whole authority array in display order, so an
                ' authority removed from the list is dropped from the saved record.
                For Each oItem As ItemAutoridade In lstAutoridades.Items
                    aAutoridades.Add(oItem.Autoridade)
                Next
                mVaraED.listaAutoridadeOrgao = aAutoridades.ToArray

                If (msFuncao.Equals("I")) Then
                    ' New bodies are always saved as active.
                    mVaraED.indAtivo = "S"
                    ' The returned record replaces mVaraED, and CarregaForm later hands it to the
                    ' caller.
                    mVaraED = oWS.inclui(mVaraED)
                    goGeral.FunGen.Aviso("Órgão Oficial incluído com sucesso!", Nothing)
                Else
                    mVaraED.indAtivo = IIf(prSituacao.Text = "Ativo", "S", "N")
                    Try
                        mVaraED = oWS.altera(mVaraED)
                    Catch
                        JalsaRia.CFunGen.ClonarObjeto(mVaraED, oAnterior)
                        Throw
                    End Try
                    goGeral.FunGen.Aviso("Órgão Oficial alterado com sucesso!", Nothing)
                End If
                ' Set only after the service call returns, so a failed call leaves the form open
                ' and CarregaForm returns False.
                mbOK = True
                Me.Close()
            End If
        Catch Exc As Exception
            JalsaRia.CFunGen.TrataErro(Exc)
        Finally
            ' This runs on every path, including when Validar fails and oWS is still Nothing.
            FechaCliente(oWS)
        End Try
    End Sub

    Private Function Validar() As Boolean
        ' In details mode the OK button reads "Fechar": it closes the form without saving.
        If msFuncao = "D" Then
            Me.Close()
            Return False
        ElseIf prTipoOrgao.Value Is Nothing Then
            ' Prompts are checked in order, so only the first missing field is reported.
            goGeral.FunGen.Aviso("Campo Tipo Órgão Oficial deve ser informado.", Nothing)
            Return False
        ElseIf prDescricao.Text.Trim = "" Then
            goGeral.FunGen.Aviso("Campo Descrição deve ser informado.", Nothing)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' An authority as the list shows it: name and title.
    ''' </summary>
    Private Class ItemAutoridade
        ''' <summary>
        ''' The service object itself; the OK handler gathers these references to build the record's
        ''' authority array.
        ''' </summary>
        Public ReadOnly Autoridade As GpnVaraWS.autoridadeOrgaoED

        Public Sub New(ByVal oAutoridade As GpnVaraWS.autoridadeOrgaoED)
            Autoridade = oAutoridade
        End Sub

        Public Overrides Function ToString() As String
            ' A nome N with cargo C shows as "N - C"; with an empty or missing cargo, only N is
            ' shown.
            Return Autoridade.nome & IIf(String.IsNullOrEmpty(Autoridade.cargo), "", " - " & Autoridade.cargo)
        End Function
    End Class

#End Region

End Class
