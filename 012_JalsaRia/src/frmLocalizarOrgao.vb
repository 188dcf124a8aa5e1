Imports ObveTra

Public Class frmLocalizarOrgao
    Private m_bOk As Boolean = False
    Private m_iTipoOrgao As enTipoOrgao = Nothing
    Private m_cSitGen As CSitGen = Nothing
    Private m_lCodOrgao As Long = Nothing


    '''''''''''''''''''''''''''''''''''''''''''''''''''
    'Rotina para Carrega Form.
    '''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Desc: Rotina para solicitar a localização. Nesta tela, pode ser pesquisado
    'Pelo Código ou pelo Nome nela guardado.
    '
    '    Param: lCodOrgao -> Código do Órgão localizado;
    '           iTipoOrgao Tipo de Órgão que deve ser localizado.
    '
    '   Return: True, caso um Órgão tenha sido selecionado pelo usuário.
    '''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function CarregaForm(ByRef lCodOrgao As Long, ByVal iTipoOrgao As enTipoOrgao) As Boolean

        Try
            m_iTipoOrgao = iTipoOrgao
            m_lCodOrgao = lCodOrgao
            'Propriedade Padrão o RS..
            cboUF.Value = "RS"
            ' Any type other than Autuador gets the "de Trânsito" title.
            Me.Text = "Localizar Órgão " & IIf(m_iTipoOrgao = enTipoOrgao.Autuador, "Autuador", "de Trânsito")
            ' The tab control becomes the list's criteria area and must be attached before
            ' ShowDialog.
            prLista.BarraCriteriosSSTab = sstDados
            ' A positive code from the caller prefills the Código tab. Otherwise the Nome tab
            ' opens, and changing the tab also clears the list.
            If m_lCodOrgao > 0 Then
                txtCodigo.Text = m_lCodOrgao
            Else
                sstDados.SelectedIndex = 1
            End If
            Call Me.ShowDialog()
            ' The ByRef code is overwritten only after OK with a selected row. Cancelling or
            ' closing the dialog leaves the caller's value as it was.
            If m_bOk Then
                lCodOrgao = m_lCodOrgao
            End If
            CarregaForm = m_bOk
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    '''''''''''''''''''''''''''''''''''''''''''''''''''
    'Procedure para tratar o evento clique no botão Pesquisa.
    '''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Desc: Rotina deve chamar o método ponteiro para localizar a informação no CSitGen;
    '''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub prLista_BotaoLocalizarEnvia() Handles prLista.BotaoLocalizarEnvia

        Dim lCodOrgao As Long
        Dim sCodOrgao As String
        Dim aMatAux As String(,)
        Dim sNome As String
        Dim sUF As String

        Try
            sCodOrgao = ""
            sNome = ""
            sUF = ""
            lCodOrgao = 0
            lCodOrgao = 0

            If sstDados.SelectedTab.Name = "TabPage1" Then
                sCodOrgao = Trim(txtCodigo.Text)
                If sCodOrgao = "" Then
                    MsgBox("Informe o código do órgão!", MsgBoxStyle.Information)
                    Call txtCodigo.Focus()
                    Exit Sub
                End If

                lCodOrgao = m_cSitGen.LocalizarOrgaoPorCodigo(m_iTipoOrgao, aMatAux, CLng(sCodOrgao))
            Else
                sNome = Trim(txtNome.Text)
                sUF = cboUF.Text
                ' cboUF starts as "RS", so this message appears only after the user clears the UF
                ' as well as the name.
                If sNome = "" And sUF = "" Then
                    MsgBox("Você deve informar o nome do Órgão ou a UF!", MsgBoxStyle.Information)
                    Exit Sub
                End If
                lCodOrgao = m_cSitGen.LocalizarOrgaoPorNomeUF(m_iTipoOrgao, aMatAux, sNome, sUF)
            End If

            Call Me.prLista.LimpaLista()
            ' Both searches return a code greater than zero when something was found. Only then
            ' are the rows in aMatAux added to the list.
            If lCodOrgao > 0 Then
                prLista.AddElemento(aMatAux, False)
                prLista.AjustaColunas()
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''
    'Procedure para tratar o evento change do SSTAB.
    '''''''''''''''''''''''''''''''''''''''''''''''''''
    '    Desc: Chamar a Rotina da removendo os itens da lista, para que o usurio inicie uma nova
    'Pesquisa;
    '''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub sstDados_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sstDados.SelectedIndexChanged, sstDados.TabIndexChanged
        Try
            Call LimpaPesquisa()
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboUF_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUF.Changed
        Call LimpaPesquisa()
    End Sub

    ''' <summary>
    ''' Any change to a criterion clears the list, so the results always match the criteria on
    ''' screen.
    ''' </summary>
    Private Sub LimpaPesquisa() Handles txtCodigo.TextChanged, txtNome.TextChanged
        Try
            Call prLista.LimpaLista()
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''''''''''''''''''''
    'Overloads (SOBRECARREGAMENTO DO NEW)
    ''''''''''''''''''''
    Public Sub New()

        ' Esta chamada é requerida pelo designer.
        InitializeComponent()
        Try
            'Cria o controle do trabalhador de mudar de situação, APENAS fora do Tempo-de-Desenho;
            If Not CFunGen.DesignMode Then
                ' At run time this is the only place m_cSitGen is set, and both searches depend on
                ' it.
                If m_cSitGen Is Nothing Then
                    m_cSitGen = (goMDI.objSysCOM.CreateGDD().CreateTrataBD().CreateCSitGen())
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''''''''''''''''''''''''''''''
    'Evento do Botão ok
    ''''''''''''''''''''''''''''''
    Private Sub prLista_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prLista.BotaoOKClick

        Try

            ' LinhaColunaBaseZERO is False, so rows count from 1 and 0 means nothing is selected.
            If prLista.LinhaSelecionada() > 0 Then
                m_lCodOrgao = CInt(prLista.ItemSelecionadoPorColuna("codigo"))
                m_bOk = True
                Me.Close()
            Else
                MsgBox("Selecione um registro da lista.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try

    End Sub

End Class
