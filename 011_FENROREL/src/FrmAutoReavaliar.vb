' Modal dialog that records a re-evaluation of an infraction notice through the Talonario web
' service client. CarregaForm fetches the notice by its internal number, fills the agency and
' series fields, shows the form and returns mResult. On OK, the handler checks the reason, sends
' reavaliaAuto, fetches the notice again and closes. The AutoED property then exposes the
' refreshed notice to the caller.
Imports System.Windows.Forms
Imports PRInfraStr
Public Class FrmAutoReavaliar

#Region "Atributos"
    ''' <summary>
    ''' Keeps its default value unless the OK handler finishes. Closing the window any other way
    ''' makes CarregaForm return that default.
    ''' </summary>
    Private mResult As DialogResult
    Private mTalonarioRN As SitTalonarioWS.TalonarioSoapClient
    Private mAuto As SitTalonarioWS.autoED
#End Region

#Region "Propriedades"
    Public ReadOnly Property AutoED() As SitTalonarioWS.autoED
        Get
            Return Me.mAuto
        End Get
    End Property
#End Region

#Region "Construtores"
    Public Sub New()

        'Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        'Adicione qualquer inicialização depois da chamada de InitializeComponent().
        Try
            mTalonarioRN = Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient))
            mAuto = New SitTalonarioWS.autoED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "Métodos Públicos"
    Public Function CarregaForm(ByVal nroIntAuto As Long) As DialogResult
        Try
            'Situação do Auto
            mAuto.nroIntAuto = nroIntAuto
            ' Setting the Specified flag makes the serializer include nroIntAuto in the request.
            mAuto.nroIntAutoSpecified = True
            ' The reply replaces mAuto. A Nothing reply raises the not-found error, which the
            ' catch wraps again.
            mAuto = mTalonarioRN.consultaSimplesAuto(mAuto)
            If IsNothing(mAuto) Then
                Throw New Exception("Auto de infração não encontrado.")
            End If

            'Exibe os dados referentes ao auto
            locOFT.CodOrgao = mAuto.codOat
            txtSerie.Text = mAuto.nsuAinfr
            txtMotivo.Focus()

            JalsaRia.CFunGen.ShowForm(Me, True)
            ' This is OK only when the OK handler completed both service calls.
            Return mResult
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Métodos Privados"
    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            'Valida os campos da tela
            If String.IsNullOrEmpty(txtMotivo.Text.Trim) Then
                FunGen.Aviso("Informe o motivo da reavaliação!", Nothing)
                txtMotivo.Focus()
                Exit Sub
            End If

            Dim autoPesq As New SitTalonarioWS.autoPesqED
            autoPesq.nroIntAuto = mAuto.nroIntAuto
            autoPesq.nroIntAutoSpecified = True
            autoPesq.txtMotivo = txtMotivo.Text.Trim
            autoPesq.txtJustif = txtJustificativa.Text.Trim

            'Chama o método de reavaliação de auto de infração
            mTalonarioRN.reavaliaAuto(autoPesq)

            'Para exibir o novo status do auto
            mAuto = mTalonarioRN.consultaSimplesAuto(mAuto)

            ' This is reached only after both calls succeed. A failure goes to TrataErro, leaves
            ' mResult unchanged and keeps the form open.
            mResult = Windows.Forms.DialogResult.OK

            Me.Close()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
