' Dialog that captures an authority's name and position: CarregaForm shows it through ShowForm and
' returns whether OK completed, and Autoridade then exposes the record built on OK.
Imports System.Windows.Forms
Imports JalsaRia

Public Class frmAutoridadeOrgao

    ''' <summary>
    ''' Set to True only after validation passes, so CarregaForm returns False otherwise.
    ''' </summary>
    Private mbOK As Boolean = False
	''' <summary>
	''' Stays Nothing until OK succeeds; each successful OK replaces it with a new object.
	''' </summary>
	Private moAutoridade As GpnVaraWS.autoridadeOrgaoED

    ''' <summary>Carrega a Autoridade do Órgão.</summary>
    Public Function CarregaForm() As Boolean

        Try

            CGpnGen.goGeralPRP.ShowForm(Me, True)
            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>Recupera Autoridade do Órgao.</summary>
    ''' <returns>Retorna um objeto do tipo a AutoridadeOrgaoED.</returns>
    Public ReadOnly Property Autoridade() As GpnVaraWS.autoridadeOrgaoED
        Get
            Return moAutoridade
        End Get
    End Property

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick

        Try
            ' A name of only spaces is rejected too, and the form stays open with nothing stored.
            If txtNome.Text.Trim = String.Empty Then
                MsgBox("Nome do responsável deve ser informado.", MsgBoxStyle.SystemModal)
                Exit Sub
            End If
			moAutoridade = New GpnVaraWS.autoridadeOrgaoED()
			moAutoridade.nome = txtNome.Text.Trim
			' The position may be empty; only the name is required.
			moAutoridade.cargo = txtCargo.Text.Trim
			mbOK = True
			Me.Close()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub

End Class
