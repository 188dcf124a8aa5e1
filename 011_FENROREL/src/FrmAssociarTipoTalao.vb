' A dialog that creates, edits or shows one link record between an equipment and a talão type,
' exchanging it with SOAP services. A constructor fixes the mode and either seeds a new record
' with the equipment number or reads the existing record from the service. CarregarForm then sets
' up the controls for that mode, loads the talão type's description, shows the form and returns
' the result. The selection button and the OK handler share moTipoTela, moTipoTalaoEquip and
' txtTipoTalao.Tag, which holds the chosen tipoTalaoED.
Imports PRInfraStr.Controls
Imports JalsaRia.CFunGen
Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.Util
Public Class FrmAssociarTipoTalao

#Region "Variáveis"
    ''' <summary>
    ''' Set once in a constructor; CarregarForm, the selection button and the OK handler all branch
    ''' on it.
    ''' </summary>
    Private moTipoTela As TipoTela
    ''' <summary>
    ''' Stays at the enum default, DialogResult.None, unless the OK handler completes a save.
    ''' CarregarForm returns whatever this holds once the form is shown.
    ''' </summary>
    Private moResult As DialogResult
    ''' <summary>
    ''' Callers read this back through TipoTalaoEquip. After a successful save it is replaced by the
    ''' record the service returned.
    ''' </summary>
    Private moTipoTalaoEquip As FENROREL.SitTipoTalaoEquipWS.tipoTalaoEquipED
#End Region

    Public Enum TipoTela
        Inclusao = 1
        Alteracao = 2
        Detalhes = 3
    End Enum

    Public Property TipoTalaoEquip() As SitTipoTalaoEquipWS.tipoTalaoEquipED
        Set(ByVal Value As SitTipoTalaoEquipWS.tipoTalaoEquipED)
            moTipoTalaoEquip = Value
        End Set

        Get
            Return moTipoTalaoEquip
        End Get
    End Property

    ''' <summary>
    ''' Used for inclusion. The record carries only the equipment number; its key and type are
    ''' filled in by the service on save.
    ''' </summary>
    Public Sub New(ByVal pTipoTela As TipoTela, ByVal nroIntEquito As Integer)

        InitializeComponent()
        Try
            moTipoTalaoEquip = New SitTipoTalaoEquipWS.tipoTalaoEquipED
            moTipoTalaoEquip.nroIntEquip = nroIntEquito
            moTipoTela = pTipoTela
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' In Alteracao or Detalhes, only nroIntTalEqp is taken from the argument, and the full record
    ''' is re-read from the service. In Inclusao nothing is queried and moTipoTalaoEquip is not
    ''' assigned here.
    ''' </summary>
    Public Sub New(ByVal pTipoTela As TipoTela, ByVal pTipoTalaoEquip As SitTipoTalaoEquipWS.tipoTalaoEquipED)

        InitializeComponent()
        Try
            If pTipoTela <> TipoTela.Inclusao Then
                Dim parametroConsulta As New SitTipoTalaoEquipWS.tipoTalaoEquipED
                parametroConsulta.nroIntTalEqp = pTipoTalaoEquip.nroIntTalEqp
                ' The Specified flag must be True for the SOAP proxy to send this value-type
                ' field; without it the key would not reach the service.
                parametroConsulta.nroIntTalEqpSpecified = True
                Dim serviceTipoTalEquip As SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient
                serviceTipoTalEquip = gFunCreateObjWebService(GetType(SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient))
                parametroConsulta = serviceTipoTalEquip.consultaSimples(parametroConsulta)
                ' A Nothing reply means no record has this key. The exception leaves the
                ' constructor, so the form is never built.
                If parametroConsulta Is Nothing Then
                    Throw New Exception("Tipo de talão do Equipamento não encontrado")
                Else
                    moTipoTalaoEquip = parametroConsulta
                End If
            End If

            moTipoTela = pTipoTela
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnSelecionarTipoTalao_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecionarTipoTalao.Click
        Try
            ' In inclusion, the pick from the lookup form goes into Tag, which the OK handler
            ' checks before saving. In the other modes Tag was already filled by CarregarForm and
            ' is only used to open the type's read-only details.
            If moTipoTela = TipoTela.Inclusao Then
                Dim frmLocalizar As New FrmLocalizarTipoTalao(FrmLocalizarTipoTalao.TipoTela.Selecao)
                Dim tipoTalao As SitTipoTalaoWS.tipoTalaoED = frmLocalizar.Selecionar
                If Not tipoTalao Is Nothing Then
                    txtTipoTalao.Text = tipoTalao.descricao
                    txtTipoTalao.Tag = tipoTalao
                End If
            Else
                Dim tipoTalao As SitTipoTalaoWS.tipoTalaoED = CType(txtTipoTalao.Tag, SitTipoTalaoWS.tipoTalaoED)
                Dim frmDetalhes As New FrmTipoTalao(FrmTipoTalao.TipoTela.Detalhes, tipoTalao.nroIntTpTalao)
                frmDetalhes.CarregaForm()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Must be called after a constructor, since it reads the mode and the record prepared there.
    ''' </summary>
    Public Function CarregarForm() As DialogResult
        Try
            If moTipoTela = TipoTela.Inclusao Then
                dthInicio.Text = Date.Now.ToString("dd/MM/yyyy")
                dthFim.Visible = False
                pnlCamposControle.Visible = False
                ' Subtracting the hidden panel's height keeps an empty gap from showing.
                ' MinimumSize is then set so the shrunk size becomes the floor.
                Me.Height = Me.Height - pnlCamposControle.Height
                Me.MinimumSize = Me.Size
                ShowForm(Me, True)
            Else
                dthInicio.ReadOnly = True
                Me.MinimumSize = Me.Size
                If moTipoTela = TipoTela.Detalhes Then
                    dthFim.ReadOnly = True
                    prOk.ReadOnly = True
                    Me.Text = "Detalhes do Tipo de Talão do Equipamento"
                Else
                    Me.Text = "Editar Tipo de Talão do Equipamento"
                End If

                dthInicio.Text = ForData(moTipoTalaoEquip.samdIni.ToString)

                ' A value of zero or less means the record has no end date, so the field is left
                ' blank.
                If moTipoTalaoEquip.samdFim > 0 Then
                    dthFim.Text = ForData(moTipoTalaoEquip.samdFim.ToString)
                End If

                pnlCamposControle.Visible = True

                txtOperadorInc.Text = String.Format("{0}/{1}", moTipoTalaoEquip.controlePropriedades.ctrOrgInc, _
                                                               moTipoTalaoEquip.controlePropriedades.ctrUsuInc)

                txtDataIncluisao.Text = moTipoTalaoEquip.controlePropriedades.ctrDthInc.ToString("dd/MM/yyyy HH:mm:ss")

                ' The update audit fields are filled only when the service marked ctrDthAtu as
                ' present.
                If moTipoTalaoEquip.controlePropriedades.ctrDthAtuSpecified Then
                    txtOperadorAlt.Text = String.Format("{0}/{1}", moTipoTalaoEquip.controlePropriedades.ctrOrgAtu, _
                                                                   moTipoTalaoEquip.controlePropriedades.ctrUsuAtu)

                    txtDataAlteracao.Text = moTipoTalaoEquip.controlePropriedades.ctrDthAtu.ToString("dd/MM/yyyy HH:mm:ss")
                End If

                ' The talão type is re-read so its current description and full object fill
                ' txtTipoTalao. If the type is missing, loading stops with an exception before the
                ' form is shown.
                Dim parametroConsultaTipoTalao As New SitTipoTalaoWS.tipoTalaoED
                Dim serviceTipoTalao As SitTipoTalaoWS.TipoTalaoSoapClient
                serviceTipoTalao = gFunCreateObjWebService(GetType(SitTipoTalaoWS.TipoTalaoSoapClient))
                parametroConsultaTipoTalao.nroIntTpTalao = moTipoTalaoEquip.nroIntTpTalao
                parametroConsultaTipoTalao.nroIntTpTalaoSpecified = True
                parametroConsultaTipoTalao = serviceTipoTalao.consultaSimples(parametroConsultaTipoTalao)
                If Not parametroConsultaTipoTalao Is Nothing Then
                    txtTipoTalao.Text = parametroConsultaTipoTalao.descricao
                    txtTipoTalao.Tag = parametroConsultaTipoTalao
                Else
                    Throw New Exception("Tipo de talão não encontrado.")
                End If

                ' Only Detalhes passes False to ShowForm.
                If moTipoTela = TipoTela.Alteracao Then
                    ShowForm(Me, True)
                Else
                    ShowForm(Me, False)
                End If
            End If

            Return moResult
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Checks the type first, then the start date. Each failure warns the user, focuses the field
    ''' and returns without calling the service.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            If txtTipoTalao.Tag Is Nothing Then
                FunGen.Aviso("Tipo de talão deve ser informado.", Nothing)
                txtTipoTalao.Focus()
                Exit Sub
            End If

            If String.IsNullOrEmpty(dthInicio.Text) Then
                FunGen.Aviso("Data de inicio deve ser informada.", Nothing)
                dthInicio.Focus()
                Exit Sub
            End If

            Dim parametroInclusao As SitTipoTalaoEquipWS.tipoTalaoEquipED

            Dim serviceTipoTalEquip As SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient
            serviceTipoTalEquip = gFunCreateObjWebService(GetType(SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient))

            ' The request is built fresh rather than from moTipoTalaoEquip. The equipment comes
            ' from the stored record and the type comes from Tag.
            parametroInclusao = New SitTipoTalaoEquipWS.tipoTalaoEquipED
            parametroInclusao.nroIntEquip = moTipoTalaoEquip.nroIntEquip
            parametroInclusao.nroIntEquipSpecified = True
            parametroInclusao.nroIntTpTalao = CType(txtTipoTalao.Tag, SitTipoTalaoWS.tipoTalaoED).nroIntTpTalao
            parametroInclusao.nroIntTpTalaoSpecified = True

            ' Only inclusion sends a start date. If inclui returns Nothing, the form stays open
            ' and moResult is left unchanged.
            If moTipoTela = TipoTela.Inclusao Then
                parametroInclusao.samdIni = CInt(dthInicio.SAMD)
                parametroInclusao.samdIniSpecified = True
                parametroInclusao = serviceTipoTalEquip.inclui(parametroInclusao)

                If Not parametroInclusao Is Nothing Then
                    moTipoTalaoEquip = parametroInclusao
                    moResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            ElseIf moTipoTela = TipoTela.Alteracao Then
                ' An edit is keyed by nroIntTalEqp and sends an end date only when one was
                ' entered.
                parametroInclusao.nroIntTalEqp = moTipoTalaoEquip.nroIntTalEqp
                parametroInclusao.nroIntTalEqpSpecified = True

                If Not String.IsNullOrEmpty(dthFim.Text) Then
                    parametroInclusao.samdFim = CInt(dthFim.SAMD)
                    parametroInclusao.samdFimSpecified = True
                End If

                serviceTipoTalEquip.altera(parametroInclusao)
                ' The old record is used as the query, so the caller receives the updated values,
                ' including the new audit fields.
                moTipoTalaoEquip = serviceTipoTalEquip.consultaSimples(moTipoTalaoEquip)
                moResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            ' Service or conversion errors are reported here, and the form stays open for another
            ' try.
            TrataErro(ex)
        End Try
    End Sub
End Class
