' Fills a notification-confirmation panel from one process step record, showing the notification
' date, how the notification was made and the appeal deadline. The constructor does all the work
' after InitializeComponent, walking nested sub-objects that may be Nothing and hiding fields that
' have no data. Any exception is rethrown with the same message and the original as inner
' exception.
Imports System.Windows.Forms
Imports JalsaRia.prTextBase
Imports ZALVORO.GpnDetalhesProcessoPenalidadeWS
Imports JalsaRia.prDataGridView
Public Class ucConfirmacaoNotificacao

    Public Sub New(ByVal andamentoProcED As andamentoProcessoED)
        MyBase.New()
        Try
            Me.InitializeComponent()
            ' When no record is passed, all three fields are hidden instead of filled.
            If Not andamentoProcED Is Nothing Then
                prDataNotificacao.Text = andamentoProcED.dthEvento.ToString("dd/MM/yyyy")
                ' Without result details only the date is set, and the deadline field keeps its
                ' designer state.
                If Not andamentoProcED.detalhesResultadoED Is Nothing Then
                    If Not andamentoProcED.detalhesResultadoED.valorCampoLista Is Nothing Then
                        If andamentoProcED.detalhesResultadoED.valorCampoLista.Length > 0 Then
                            Dim index As Integer
                            ' Each entry overwrites the form text, so the last entry valued 1 to 4
                            ' wins; for example, values 2 then 7 give "Pessoal".
                            For index = 0 To andamentoProcED.detalhesResultadoED.valorCampoLista.Length - 1
                                Select Case andamentoProcED.detalhesResultadoED.valorCampoLista(index).valorNum
                                    Case 1 : prFormaNotificacao.Text = "Postal"
                                    Case 2 : prFormaNotificacao.Text = "Pessoal"
                                    Case 3 : prFormaNotificacao.Text = "Edital"
                                    Case 4 : prFormaNotificacao.Text = "Tácita"
                                End Select

                            Next
                        End If
                        ' Event code 509 hides the deadline, and 409 keeps it but relabels it for
                        ' the second instance.
                        If andamentoProcED.codEvento = 509 Then
                            prDataLimiteRecurso.Visible = False
                        Else
                            If Not andamentoProcED.detalhesResultadoED.defesaRecursoED Is Nothing Then

                                If andamentoProcED.codEvento = 409 Then
                                    prDataLimiteRecurso.LabelText = "Data Limite Recurso 2ª Instância:"
                                End If
                                ' A deadline is shown only when its Specified flag is set.
                                If andamentoProcED.detalhesResultadoED.defesaRecursoED.dthLimiteSpecified Then
                                    prDataLimiteRecurso.Text = andamentoProcED.detalhesResultadoED.defesaRecursoED.dthLimite.ToString("dd/MM/yyyy")
                                Else
                                    prDataLimiteRecurso.Visible = False
                                End If
                            Else
                                prDataLimiteRecurso.Visible = False
                            End If
                        End If
                    End If
                End If
            Else
                prDataLimiteRecurso.Visible = False
                prDataNotificacao.Visible = False
                prFormaNotificacao.Visible = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
