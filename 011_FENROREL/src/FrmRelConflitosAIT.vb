' Shows a filter screen for a report and opens the result as a PDF. The constructor builds the web
' service client and then fills the screen. The OK handler runs Valida, copies the filters into an
' rsit011PesqED object and sends it through that client. It then opens the returned base64 content
' from the temp folder.
Imports PRInfraStr.Servidor
Imports PRInfraStr.Util
Imports FENROREL.SitTalonarioWS

Public Class FrmRelConflitosAIT

    ''' <summary>
    ''' Created once in the constructor and reused on every OK click.
    ''' </summary>
    Private mTalonarioRN As TalonarioSoapClient

#Region " Construção "

    Public Sub New()
        ' Must run before MontaTela, because MontaTela writes to txtCliente and cboSituacao.
        Me.InitializeComponent()
        mTalonarioRN = CType(Modulo.gFunCreateObjWebService(GetType(TalonarioSoapClient)), TalonarioSoapClient)
        Try
            Me.MontaTela()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub MontaTela()
        Try
            If FunServ.getMTM IsNot Nothing Then
                txtCliente.Text = FunServ.getMTM.Cliente
                ' Unless TeltalixLogado is set, the client stays fixed to the logged-in client.
                If Not (FunServ.getMTM.TeltalixLogado) Then txtCliente.ReadOnly = True
            End If

            cboSituacao.AddItem("Todos|0", -1)
            cboSituacao.AddItem("Lavrado|3", -1)
            cboSituacao.AddItem("Incluído|4", -1)
            cboSituacao.AddItem("Anulado|5", -1)
            cboSituacao.AddItem("Cancelado|9", -1)

            cboSituacao.SelectedIndex = 0
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Function Valida() As Boolean
        ' Checks run in order, and the first failure warns, focuses that field and returns False,
        ' so at most one message shows per click.
        If txtCliente.Text Is Nothing Or txtCliente.Text.Trim.Equals(String.Empty) Then
            FunGen.Aviso("Campo cliente deve ser informado.", txtCliente)
            txtCliente.Focus()
            Return False
        End If
        If prDtInicio.Text Is Nothing Or prDtInicio.Text.Trim.Equals(String.Empty) Then
            FunGen.Aviso("Data inicial deve ser informada.", prDtInicio)
            prDtInicio.Focus()
            Return False
        End If
        If prDtFim.Text Is Nothing Or prDtFim.Text.Trim.Equals(String.Empty) Then
            FunGen.Aviso("Data final deve ser informada.", prDtFim)
            prDtFim.Focus()
            Return False
        End If
        If Not prDtInicio.IsValid() Then
            FunGen.Aviso("Data inicial deve ser válida.", prDtInicio)
            prDtInicio.Focus()
            Return False
        End If
        If Not prDtFim.IsValid() Then
            FunGen.Aviso("Data final deve ser válida.", prDtFim)
            prDtFim.Focus()
            Return False
        End If
        ' Equal SAMD values pass, so a single-day range is accepted. The warning focuses the start
        ' date, not the end date.
        If prDtFim.SAMD < prDtInicio.SAMD Then
            FunGen.Aviso("Data final dever ser maior ou igual a data inicial.", prDtInicio)
            prDtInicio.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

#Region "OK, Aplicar, Cancelar e Fechar"

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            If Not Valida() Then Return
            Dim tf_ed As New FENROREL.SitTalonarioWS.rsit011PesqED
            tf_ed.siglaCliente = txtCliente.Text
            tf_ed.periodoInicial = FunGen.ForData(prDtInicio.SAMD.ToString)
            ' Each Specified flag is set so the service call includes that field; optional fields
            ' stay unset when their input is blank.
            tf_ed.periodoInicialSpecified = True
            tf_ed.periodoFinal = FunGen.ForData(prDtFim.SAMD.ToString)
            tf_ed.periodoFinalSpecified = True
            If CInt(cboSituacao.Value) <> 0 Then
                tf_ed.situacao = cboSituacao.Value
                tf_ed.situacaoSpecified = True
            End If
            If Not String.IsNullOrEmpty(txtOperador.Text) Then
                tf_ed.operador = txtOperador.Text
                tf_ed.operadorSpecified = True
            End If
            If Not String.IsNullOrEmpty(txtEquipto.Text) Then
                tf_ed.equipamento = txtEquipto.Text
                tf_ed.equipamentoSpecified = True
            End If
            ' The same object type comes back carrying relatorioBase64, and a Nothing result opens
            ' nothing.
            tf_ed = mTalonarioRN.consultaRelatorioRSIT011(tf_ed)
            If tf_ed IsNot Nothing Then
                ' The file name is fixed, so each run writes to the same temp path.
                ZALVORO.CGpnGen.AbrirArquivo(tf_ed.relatorioBase64, "RelatorioConflitsAuto.pdf", ZALVORO.CGpnGen.PastaTemp() & "RelatorioConflitsAuto.pdf", False)
            End If
        Catch ex As Exception
            ' Unlike the constructor, errors here go to FunGen.TrataErro instead of being
            ' rethrown.
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region


End Class
