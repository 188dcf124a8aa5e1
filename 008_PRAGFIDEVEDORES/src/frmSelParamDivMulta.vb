' Collects three filter choices for a report: issuing body, prescription and suspension.
' CarregaForm shows the form and reads mbOK once ShowForm returns. The OK handler validates each
' combo, stores the chosen codes and sets mbOK before closing. The caller's variables are filled
' only after a confirmed OK.
Imports JalsaRia.CFunGen
Imports JalsaRia.CRelatorio

Public Class frmSelParamDivMulta

    Private miTpOrgao As Integer = 0
    Private miTpPrescricao As Integer = 0
    Private miTpSuspensao As Integer = 0
    ''' <summary>
    ''' This flag becomes True only in the OK handler, so closing the form any other way makes
    ''' CarregaForm return False.
    ''' </summary>
    Private mbOK As Boolean = False

    Public Function CarregaForm(ByRef iTpOrgao As Integer, _
                                ByRef iTpPrescricao As Integer, _
                                ByRef iTpSuspensao As Integer) As Boolean
        Try
            goGeral.ShowForm(Me, True)

            ' If the user cancels, the caller's ByRef variables keep the values they had before
            ' the call.
            If mbOK Then
                iTpOrgao = miTpOrgao
                iTpPrescricao = miTpPrescricao
                iTpSuspensao = miTpSuspensao
            End If

            Return mbOK

        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles PrOkCancelarAjuda1.OKClick
        Try
            ' The combos are checked in order. The first empty one shows a warning and keeps the
            ' form open, and nothing is stored.
            If cboOrgao.SelectedIndex = -1 Then
                goGeral.FunGen.Aviso("Campo Órgão deve ser informado.", Nothing)
                Exit Sub
            End If

            If cboPrescricao.SelectedIndex = -1 Then
                goGeral.FunGen.Aviso("Campo Prescrição deve ser informado.", Nothing)
                Exit Sub
            End If

            If cboSuspensao.SelectedIndex = -1 Then
                goGeral.FunGen.Aviso("Campo Suspensão deve ser informado.", Nothing)
                Exit Sub
            End If

            miTpOrgao = CInt(cboOrgao.Value)
            miTpPrescricao = CInt(cboPrescricao.Value)
            miTpSuspensao = CInt(cboSuspensao.Value)

            ' This is set only after all three conversions succeed, so a conversion error sent to
            ' TrataErro leaves mbOK False.
            mbOK = True

            Me.Close()

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Try
            ' Each list offers items ending in 1, 2 and 3 after a bar, and item 3 is "Todas" in
            ' all three lists.
            cboOrgao.AddItem("CALMETEC|1", -1)
            cboOrgao.AddItem("Outras OTR's|2", -1)
            cboOrgao.AddItem("Todas|3", -1)

            cboPrescricao.AddItem("Prescritas|1", -1)
            cboPrescricao.AddItem("Não Prescritas|2", -1)
            cboPrescricao.AddItem("Todas|3", -1)

            cboSuspensao.AddItem("Sem Suspensão|1", -1)
            cboSuspensao.AddItem("Com Suspensão|2", -1)
            cboSuspensao.AddItem("Todas|3", -1)
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

End Class
