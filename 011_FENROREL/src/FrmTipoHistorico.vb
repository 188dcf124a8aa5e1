' Shows a dialog to create, edit or view one history type record that is read and saved through
' the SitTemTipoHistoricoWS SOAP service. The constructor loads the record for edit and view
' modes, then MontaTela sets the fields and read-only states for the chosen mode. CarregaForm
' displays the form and returns moResult, which only the OK handler sets after a successful save.
' Callers read the saved or reloaded record back through TipoHistoricoED.
Imports PRInfraStr.Util

Public Class FrmTipoHistorico

#Region "Declarações de Variáveis"

    Public Enum TipoTela
        Inclusao = 1
        Alteracao = 2
        Detalhes = 3
    End Enum

    Dim moTipoTela As TipoTela
    Dim moResult As DialogResult
    Dim moTipoHistorico As SitTemTipoHistoricoWS.sitTemTipoHistoricoED

#End Region

#Region "Propriedades"

    Public Property TipoHistoricoED() As SitTemTipoHistoricoWS.sitTemTipoHistoricoED
        Get
            Return moTipoHistorico
        End Get
        Set(ByVal value As SitTemTipoHistoricoWS.sitTemTipoHistoricoED)
            moTipoHistorico = value
        End Set
    End Property

#End Region

#Region "Métodos"

    ''' <summary>
    ''' For edit and view modes, nroIntTipoHist identifies the record to fetch. In insert mode it is
    ''' ignored and moTipoHistorico stays Nothing until a save succeeds.
    ''' </summary>
    Public Sub New(ByVal tipoTela As TipoTela, _
                   ByVal nroIntTipoHist As Long)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            'Consulta o Tipo de histórico a ser visualizado na tela
            If tipoTela <> FrmTipoHistorico.TipoTela.Inclusao Then
                Dim objTipoHistorico As New SitTemTipoHistoricoWS.sitTemTipoHistoricoED
                objTipoHistorico.nroIntTpHist = nroIntTipoHist
                ' The Specified flag is set so the service request carries the key value.
                objTipoHistorico.nroIntTpHistSpecified = True
                Dim objWs As SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient = Modulo.gFunCreateObjWebService(GetType(SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient))

                objTipoHistorico = objWs.consultaSimples(objTipoHistorico)
                ' A missing record aborts construction, so MontaTela never runs with a Nothing
                ' record in edit or view mode.
                If objTipoHistorico Is Nothing Then
                    Throw New Exception("Tipo de Histórico não encontrado.")
                End If
                moTipoHistorico = objTipoHistorico
            End If

            ' The mode must be stored before MontaTela, which branches on moTipoTela.
            moTipoTela = tipoTela
            MontaTela()
        Catch ex As Exception
            ' Any failure is rethrown with the same message, so the caller receives the error
            ' instead of getting a half-built form.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Relies on the constructor having loaded moTipoHistorico for every mode except insert.
    ''' </summary>
    Private Sub MontaTela()
        Try
            'Verifica a partir do tipo de tela que será montada
            If moTipoTela = TipoTela.Inclusao Then
                txtDescricao.ReadOnly = False
                txtChInterna.ReadOnly = False
                Me.Text = "Novo Tipo de Histórico"
                ' A new record has no creation or change data to show, so the control panel is
                ' hidden.
                pnlCamposControle.Visible = False
            Else
                'Carrega os dados do Tipo de histórico solicitado
                txtDescricao.Text = moTipoHistorico.descricao
                txtChInterna.Text = moTipoHistorico.chInterna

                'Preenche os detalhes do registro
                pnlCamposControle.Visible = True

                With moTipoHistorico.controlePropriedades
                    'Dados da inclusão do registro
                    txtOperadorInc.Text = String.Format("{0}/{1}", .ctrOrgInc, .ctrUsuInc)
                    txtDataIncluisao.Text = .ctrDthInc.ToString("dd/MM/yyyy HH:mm:ss")

                    ' The last-change fields are filled only when the service reports a change
                    ' time. Otherwise they keep their designer contents.
                    If .ctrDthAtuSpecified Then
                        'Dados da última alteração
                        txtOperadorAlt.Text = String.Format("{0}/{1}", .ctrOrgAtu, .ctrUsuAtu)
                        txtDataAlteracao.Text = .ctrDthAtu.ToString("dd/MM/yyyy HH:mm:ss")
                    End If
                End With

                ' The internal key cannot be edited outside insert mode, although the OK handler
                ' still sends the textbox value on every save.
                txtChInterna.ReadOnly = True

                If moTipoTela = TipoTela.Detalhes Then
                    Me.Text = String.Format("Detalhes do Tipo de Talão [{0}]", moTipoHistorico.nroIntTpHist)
                    ' In view mode the OK control and description are locked, so nothing can be
                    ' saved.
                    prOk.ReadOnly = True
                    txtDescricao.ReadOnly = True
                Else
                    Me.Text = String.Format("Alterar Tipo de Talão [{0}]", moTipoHistorico.nroIntTpHist)
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function CarregaForm() As DialogResult
        Try
            'Carrega o Formulário
            If moTipoTela = TipoTela.Detalhes Then
                FunGen.ShowForm(Me, False)
            Else
                FunGen.ShowForm(Me, True)
            End If

            ' moResult keeps its default value (DialogResult.None) unless the OK handler completed
            ' a save.
            Return moResult
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Builds a fresh record from the trimmed fields and either inserts it or updates it under the
    ''' loaded key. Only a successful call sets OK and closes the form.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        'Ação que permite gravar ou alterar o tipo de histórico solicitado
        Try
            If Validar() Then
                Dim objEd As New SitTemTipoHistoricoWS.sitTemTipoHistoricoED
                objEd.descricao = txtDescricao.Text.Trim
                objEd.chInterna = txtChInterna.Text.Trim
                ' Every save, whether insert or update, sends indUso as 1.
                objEd.indUso = 1
                objEd.indUsoSpecified = True

                Dim objWs As SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient = Modulo.gFunCreateObjWebService(GetType(SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient))

                If moTipoTela = TipoTela.Inclusao Then
                    'Grava o novo registro de Tipo de histórico
                    objEd = objWs.inclui(objEd)

                    ' If inclui returns Nothing, the form stays open and moResult is unchanged.
                    If objEd IsNot Nothing Then
                        moTipoHistorico = objEd
                        moResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    End If
                Else
                    'Altera os dados no registro de Tipo de histórico
                    objEd.nroIntTpHist = moTipoHistorico.nroIntTpHist
                    objEd.nroIntTpHistSpecified = True

                    objWs.altera(objEd)
                    ' The record is re-read after altera, so TipoHistoricoED returns the stored
                    ' version rather than the partial object that was sent.
                    moTipoHistorico = objWs.consultaSimples(objEd)
                    moResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Errors are reported to the user and the form stays open for another attempt.
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Funções"

    ''' <summary>
    ''' Trimming first means a description of only spaces, such as "   ", becomes empty and is
    ''' rejected, with focus moved back to the field.
    ''' </summary>
    Private Function Validar() As Boolean
        Try
            'Valida se o campo descrição foi informado
            If String.IsNullOrEmpty(txtDescricao.Text.Trim) Then
                FunGen.Aviso("Descrição deve ser informada", txtDescricao)
                txtDescricao.Focus()
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

End Class
