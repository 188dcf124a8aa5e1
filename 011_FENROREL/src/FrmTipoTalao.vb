' Implements a dialog for creating, editing or viewing a talão type that is stored behind the
' SitTipoTalaoWS SOAP service. The constructor records the screen mode, loads the existing record
' for edit and details, and then calls MontaTela to fill and lock the fields. CarregaForm shows
' the form and returns moResult. prOk_OKClick is the only place that sets moResult to OK, after
' Validar passes and the service call succeeds. It also replaces moTipoTalao so the caller can
' read the saved record through TipoTalaoED.
Imports System.Windows.Forms
Imports PRInfraStr.Util

Public Class FrmTipoTalao

#Region "Enum TipoTela"
    ''' <summary>
    ''' The screen mode decides whether the record is fetched on construction, which fields can be
    ''' edited and how the OK click saves.
    ''' </summary>
    Public Enum TipoTela
        Inclusao = 1
        Alteracao = 2
        Detalhes = 3
    End Enum
#End Region

#Region "Atributos"
    ''' <summary>
    ''' This is set in the constructor before MontaTela runs, because MontaTela and CarregaForm both
    ''' branch on it.
    ''' </summary>
    Private moTipoTela As TipoTela
    ''' <summary>
    ''' Stays at its default, DialogResult.None, unless a save succeeds, so closing the form any
    ''' other way returns None from CarregaForm.
    ''' </summary>
    Private moResult As DialogResult
    Private moTipoTalao As SitTipoTalaoWS.tipoTalaoED

    ''' <summary>
    ''' After an OK result this holds the record the service returned, not the values typed into the
    ''' form.
    ''' </summary>
    Public Property TipoTalaoED() As SitTipoTalaoWS.tipoTalaoED
        Get
            Return moTipoTalao
        End Get
        Set(ByVal value As SitTipoTalaoWS.tipoTalaoED)
            moTipoTalao = value
        End Set
    End Property

#End Region

#Region "Construtores"
    Public Sub New(ByVal tipoTela As TipoTela, ByVal nroIntTipoTalao As Short)
        InitializeComponent()
        Try

            Dim lnroIntTpTalao As New SitTipoTalaoWS.tipoTalaoED
            Dim lTipoTalao As SitTipoTalaoWS.TipoTalaoSoapClient
            Dim lTipoTalaoED As SitTipoTalaoWS.tipoTalaoED


            ' In inclusion mode nothing is fetched, so moTipoTalao stays Nothing unless a caller
            ' set TipoTalaoED beforehand.
            If tipoTela <> TipoTela.Inclusao Then
                lnroIntTpTalao.nroIntTpTalao = nroIntTipoTalao
                ' The Specified flag makes the generated SOAP proxy serialize the optional key;
                ' without it the query would go out with no key.
                lnroIntTpTalao.nroIntTpTalaoSpecified = True

                lTipoTalao = CType(gFunCreateObjWebService(GetType(SitTipoTalaoWS.TipoTalaoSoapClient)), SitTipoTalaoWS.TipoTalaoSoapClient)
                lTipoTalaoED = lTipoTalao.consultaSimples(lnroIntTpTalao)

                ' A missing record ends construction with an exception, so the caller never gets
                ' an edit or details form with no data.
                If lTipoTalaoED Is Nothing Then
                    Throw New Exception("Tipo de Talão não encontrado.")
                End If
                moTipoTalao = lTipoTalaoED
            End If

            moTipoTela = tipoTela

            MontaTela()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub MontaTela()
        Try
            If moTipoTela = TipoTela.Inclusao Then
                txtDescricao.ReadOnly = False
                txtPrefixo.ReadOnly = False
                txtQtdAit.ReadOnly = False
                txtQtdMaxDisp.ReadOnly = False
                txtQtdMinDisp.ReadOnly = False
                Me.Text = "Novo Tipo de Talão"
                pnlCamposControle.Visible = False
            Else

                txtDescricao.Text = moTipoTalao.descricao
                txtPrefixo.Text = moTipoTalao.prefixo
                txtQtdAit.Text = moTipoTalao.qtdAit
                txtQtdMaxDisp.Text = moTipoTalao.qtdMaxDisp
                txtQtdMinDisp.Text = moTipoTalao.qtdMinDisp

                pnlCamposControle.Visible = True

                ' The operator is shown as organisation/user, so organisation 12 and user 345
                ' display as "12/345".
                txtOperadorInc.Text = String.Format("{0}/{1}", moTipoTalao.controlePropriedades.ctrOrgInc, moTipoTalao.controlePropriedades.ctrUsuInc)
                txtDataIncluisao.Text = moTipoTalao.controlePropriedades.ctrDthInc.ToString("dd/MM/yyyy HH:mm:ss")

                ' The alteration fields are filled only when the service marks the update
                ' timestamp as present, so a record that was never altered leaves them blank.
                If moTipoTalao.controlePropriedades.ctrDthAtuSpecified Then
                    txtOperadorAlt.Text = String.Format("{0}/{1}", moTipoTalao.controlePropriedades.ctrOrgAtu, moTipoTalao.controlePropriedades.ctrUsuAtu)
                    txtDataAlteracao.Text = moTipoTalao.controlePropriedades.ctrDthAtu.ToString("dd/MM/yyyy HH:mm:ss")
                End If

                ' Prefix and AIT quantity are locked in both edit and details mode. Only
                ' description and the min/max quantities can be changed when editing.
                txtPrefixo.ReadOnly = True
                txtQtdAit.ReadOnly = True

                If moTipoTela = TipoTela.Detalhes Then
                    Me.Text = String.Format("Detalhes do Tipo de Talão [{0}]", moTipoTalao.nroIntTpTalao)
                    ' Making the OK control read-only in details mode keeps prOk_OKClick from
                    ' saving anything.
                    prOk.ReadOnly = True
                    txtDescricao.ReadOnly = True
                    txtQtdMaxDisp.ReadOnly = True
                    txtQtdMinDisp.ReadOnly = True
                Else
                    Me.Text = String.Format("Alterar Tipo de Talão [{0}]", moTipoTalao.nroIntTpTalao)
                End If

            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "Funções"
    Public Function CarregaForm() As System.Windows.Forms.DialogResult

        Try
            ' Details mode is shown with False and the other modes with True. Either way the
            ' method returns moResult as set by the OK handler.
            If moTipoTela = TipoTela.Detalhes Then
                FunGen.ShowForm(Me, False)
            Else
                FunGen.ShowForm(Me, True)
            End If

            Return moResult
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try

            If Validar() Then
                Dim lNew As New SitTipoTalaoWS.tipoTalaoED
                Dim lTipoTalao As SitTipoTalaoWS.TipoTalaoSoapClient
                Dim lTipoTalaoED As SitTipoTalaoWS.tipoTalaoED

                lNew.descricao = txtDescricao.Text.Trim
                lNew.prefixo = txtPrefixo.Text.Trim
                ' Validar checks only that the fields are non-empty. Text such as "abc", or a
                ' value outside the Int16 range, throws here and is reported by FunGen.TrataErro
                ' while the form stays open.
                lNew.qtdAit = Int16.Parse(txtQtdAit.Text.Trim)
                lNew.qtdAitSpecified = True
                lNew.qtdMinDisp = Int16.Parse(txtQtdMinDisp.Text.Trim)
                lNew.qtdMinDispSpecified = True
                lNew.qtdMaxDisp = Int16.Parse(txtQtdMaxDisp.Text.Trim)
                lNew.qtdMaxDispSpecified = True


                lTipoTalao = CType(gFunCreateObjWebService(GetType(SitTipoTalaoWS.TipoTalaoSoapClient)), SitTipoTalaoWS.TipoTalaoSoapClient)

                If moTipoTela = TipoTela.Inclusao Then
                    lTipoTalaoED = lTipoTalao.inclui(lNew)
                    ' If the service returns Nothing, the form stays open and moResult is left
                    ' unchanged.
                    If lTipoTalaoED IsNot Nothing Then
                        moTipoTalao = lTipoTalaoED
                        Me.moResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    End If
                Else
                    ' The key comes from the record loaded at construction, because the form has
                    ' no field for it.
                    lNew.nroIntTpTalao = moTipoTalao.nroIntTpTalao
                    lNew.nroIntTpTalaoSpecified = True
                    lTipoTalao.altera(lNew)
                    ' Reading the record again after altera brings back values the server set,
                    ' such as the update control fields, so TipoTalaoED reflects what was stored.
                    moTipoTalao = lTipoTalao.consultaSimples(lNew)
                    moResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The fields are checked in screen order and the check stops at the first empty one, warning
    ''' the user and focusing that field. Text made only of spaces counts as empty because it is
    ''' trimmed first.
    ''' </summary>
    Private Function Validar() As Boolean
        Try
            If String.IsNullOrEmpty(txtDescricao.Text.Trim) Then
                FunGen.Aviso("Descrição deve ser informada", txtDescricao)
                txtDescricao.Focus()
                Return False
            End If

            If String.IsNullOrEmpty(txtPrefixo.Text.Trim) Then
                FunGen.Aviso("Prefixo deve ser informado", txtPrefixo)
                txtPrefixo.Focus()
                Return False
            End If

            If String.IsNullOrEmpty(txtQtdAit.Text.Trim) Then
                FunGen.Aviso("Quantidade de Ait deve ser informada", txtQtdAit)
                txtQtdAit.Focus()
                Return False
            End If

            If String.IsNullOrEmpty(txtQtdMinDisp.Text.Trim) Then
                FunGen.Aviso("Quantidade mínima de Ait deve ser informada", txtQtdMinDisp)
                txtQtdMinDisp.Focus()
                Return False
            End If

            If String.IsNullOrEmpty(txtQtdMaxDisp.Text.Trim) Then
                FunGen.Aviso("Quantidade máxima de Ait deve ser informada", txtQtdMaxDisp)
                txtQtdMaxDisp.Focus()
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

End Class
