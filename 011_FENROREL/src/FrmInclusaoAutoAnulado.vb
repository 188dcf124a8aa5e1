' Dialog that collects a cancellation reason and an observation for an infraction record and packs
' them into an autoPesqED request. The constructor creates the Talonario SOAP client, stores the
' inputs and lays out the screen; CarregaForm then shows the form and returns the result. In
' Individual mode, OK sends the request to the service at once. In Lote mode it only fills
' AutoPesqED, which the caller reads afterwards.
Option Strict On
Option Explicit On
Option Infer Off

Public Class FrmInclusaoAutoAnulado


#Region " Enums "
    ''' <summary>
    ''' Individual submits on OK; Lote only builds the request and hides the per-record fields.
    ''' </summary>
    Public Enum TipoTela
        Individual = 1
        Lote = 2
    End Enum
#End Region

#Region " Propriedades Privadas "

    Private mAuto As SitTalonarioWS.autoED
    Private mCodMotivo As Short
    ''' <summary>
    ''' Stays at its default value unless OK completes, so any other way of closing returns that
    ''' default.
    ''' </summary>
    Private mResultado As DialogResult
    Private mTipoTela As TipoTela
    Private mTalonarioRN As SitTalonarioWS.TalonarioSoapClient
#End Region

#Region " Propriedades Públicas "

    ''' <summary>
    ''' An empty object until a successful OK replaces it with the filled request.
    ''' </summary>
    Private mAutoPesqED As SitTalonarioWS.autoPesqED

    Public ReadOnly Property AutoPesqED() As SitTalonarioWS.autoPesqED
        Get
            Return mAutoPesqED
        End Get
    End Property

#End Region

#Region " Construtores "

    Public Sub New(ByVal tpTela As TipoTela, ByVal autoED As SitTalonarioWS.autoED)
        ' A motive of 0 means none is preset, so the combo stays editable.
        Me.New(tpTela, autoED, 0)

    End Sub

    Public Sub New(ByVal tpTela As TipoTela, ByVal autoED As SitTalonarioWS.autoED, ByVal codMotivoAnu As Short)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            mTalonarioRN = CType(Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)
            mAuto = autoED
            mCodMotivo = codMotivoAnu
            mTipoTela = tpTela

            mAutoPesqED = New SitTalonarioWS.autoPesqED

            MontaTela()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
#End Region

#Region "Montagem de Tela"

    Private Sub MontaTela()
        Try
            ' Lote moves the reason and observation controls up into the slots of the hidden organ
            ' and NSU fields.
            If mTipoTela = TipoTela.Lote Then
                prOAT.Visible = False
                txtNSU.Visible = False
                cboMotivo.Top = prOAT.Top
                txtObs.Top = txtNSU.Top
            End If

            Modulo.gFunCarregaMotivos(cboMotivo)

            ' A non-zero preset motive is selected and locked, so the user cannot change it.
            If mCodMotivo <> 0 Then
                cboMotivo.Value = mCodMotivo
                cboMotivo.ReadOnly = True
                cboMotivo.TabStop = False
            End If

            If Not mAuto Is Nothing Then
                prOAT.CodOrgao = mAuto.codOat
                txtNSU.Text = mAuto.nsuAinfr
                ' Existing cancellation text is shown only when the situation is flagged as
                ' specified and is ANULADO; And evaluates both sides.
                If mAuto.indSituacaoSpecified And mAuto.indSituacao = SitTalonarioWS.AutoInd.ANULADO Then
                    txtObs.Text = mAuto.txtMotivoCanc
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

#Region " Metodos Privados "

    Public Function CarregaForm() As DialogResult
        Try
            JalsaRia.CFunGen.ShowForm(Me, True)
            ' Returns what prOk_OKClick stored once the form has closed.
            Return mResultado
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            If Validar() Then
                mAutoPesqED = New SitTalonarioWS.autoPesqED

                mAutoPesqED.codMotivoAnu = CType(cboMotivo.Value, Short)
                mAutoPesqED.codMotivoAnuSpecified = True
                mAutoPesqED.txtMotivo = txtObs.Text

                If mTipoTela = TipoTela.Individual Then
                    ' Individual mode reads the record number from the autoED given to the
                    ' constructor.
                    mAutoPesqED.nroIntAuto = mAuto.nroIntAuto
                    mAutoPesqED.nroIntAutoSpecified = True

                    Me.Cursor = Cursors.WaitCursor
                    ' If this call throws, the catch restores the cursor, the form stays open and
                    ' mResultado is unchanged.
                    mTalonarioRN.incluiAutoAnulado(mAutoPesqED)
                    Me.Cursor = Cursors.Default
                End If


                mResultado = Windows.Forms.DialogResult.OK
                Me.Close()

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Escrita de dados"

#Region " Validações "

    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing that control; whitespace-only
    ''' observations pass.
    ''' </summary>
    Private Function Validar() As Boolean
        Try
            If cboMotivo.SelectedItem Is Nothing Then
                FunGen.Aviso("Motivo deve ser informado.", cboMotivo)
                cboMotivo.Focus()
                Return False
            End If

            If String.IsNullOrEmpty(txtObs.Text) Then
                FunGen.Aviso("Observação deve ser informada.", txtObs)
                txtObs.Focus()
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#End Region

End Class
