''' <summary>
''' Form for creating or editing an external document type through a web service. CarregaForm picks
''' the mode from whether an object is passed, fills the description field and shows the form
''' modally. The OK handler checks the description, calls inclui or altera on a new service client,
''' and on success sets mOK and closes the form. CarregaForm then returns the service's object if
''' mOK is set, or else its own argument; sFuncao, oTpDocExternoED and mOK carry state between the
''' two.
''' </summary>
Public Class frmTipoDocExterno

    ''' <summary>
    ''' "A" means edit and "I" means insert; the OK handler uses it to choose altera or inclui.
    ''' </summary>
    Private sFuncao As String
    Private oTpDocExternoED As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
    ''' <summary>
    ''' Set only after a successful save, so cancelling or closing the form leaves it False.
    ''' </summary>
    Private mOK As Boolean = False

    Public Function CarregaForm(ByVal tpDocExternoED As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED) As ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
        Try
            If tpDocExternoED IsNot Nothing Then
                prDescricao.Text = tpDocExternoED.descricao
                sFuncao = "A"
                Me.Text = "Editar Tipo Documento Externo"
            Else
                sFuncao = "I"
                Me.Text = "Novo Tipo Documento Externo"
            End If

            oTpDocExternoED = tpDocExternoED

            ' ShowDialog blocks until the form closes, so the check below sees the OK handler's
            ' outcome.
            Me.ShowDialog()
            If mOK Then
                CarregaForm = oTpDocExternoED
            Else
                CarregaForm = tpDocExternoED
            End If
        Catch ex As Exception
            ' If an exception is caught here, the function returns Nothing, since no result was
            ' assigned.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim gpnRN As ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient = Nothing
        Dim sDescricaoAnt As String
        Try
            ' A new client is made on each click, and the Finally block closes it, even on the
            ' early Return.
            gpnRN = New ZALVORO.GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoDocumentoExterno"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(gpnRN)

            ' Blank or whitespace-only text is refused, but the stored text is not trimmed.
            If prDescricao.Text.Trim <> "" Then
                If oTpDocExternoED Is Nothing Then
                    oTpDocExternoED = New ZALVORO.GpnTipoDocumentoExternoWS.tipoDocumentoExternoED
                End If
                ' When editing, this is the caller's own object, so its description changes before
                ' the save; a failed save gives it back its old one.
                sDescricaoAnt = oTpDocExternoED.descricao
                oTpDocExternoED.descricao = prDescricao.Text
            Else
                goGeral.FunGen.Aviso("Descrição deve ser informada.", Nothing)
                Return
            End If

            If sFuncao = "I" Then
                ' The object the service returns replaces the local one, so the caller receives
                ' it.
                oTpDocExternoED = gpnRN.inclui(oTpDocExternoED)
                goGeral.FunGen.Aviso("Registro incluído com sucesso!", Nothing)
                mOK = True
                Me.Close()
            Else
                Try
                    oTpDocExternoED = gpnRN.altera(oTpDocExternoED)
                Catch
                    oTpDocExternoED.descricao = sDescricaoAnt
                    ' Rethrowing sends the error to the outer Catch, so the form stays open and
                    ' mOK stays False.
                    Throw
                End Try
                goGeral.FunGen.Aviso("Registro alterado com sucesso!", Nothing)
                mOK = True
                Me.Close()
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(gpnRN)
        End Try
    End Sub

End Class
