''' <summary>
''' Entry is CarregaForm: it stores the mode and, for mode "I", titles the form and shows it through
''' goGeral.ShowForm before returning mbOK.
''' </summary>
Public Class frmEquivalencia

    Private msFuncao As String = ""
    Private mbOK As Boolean = False
    Public Function CarregaForm(ByVal sFuncao As String) As Boolean
        Try

            msFuncao = sFuncao

            ' Modes other than "I" show nothing and just return mbOK.
            Select Case msFuncao
                Case "I"
                    Me.Text = "Nova Equivalência"
                    goGeral.ShowForm(Me, True)
            End Select

            Return mbOK


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


End Class
