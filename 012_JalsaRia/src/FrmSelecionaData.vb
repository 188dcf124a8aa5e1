''' <summary>
''' Modal date picker. CarregaForm picks a start date, shows the calendar and writes the chosen date
''' back only when the dialog ends accepted. A date is accepted by a fast second mouse click or by
''' Enter; Escape cancels. Both accept paths go through ValidaFechamento, which checks elapsed time
''' against mlTempo, while Timer1 clears the pending first click.
''' </summary>
Public Class frmSelecionaData

    ''' <summary>
    ''' Set True only when a date is accepted, so closing the window any other way returns False.
    ''' </summary>
    Dim mbOK As Boolean
    Dim mbMouseClick As Boolean = False
    ''' <summary>
    ''' Time of the last click or key press, in milliseconds within the current hour.
    ''' </summary>
    Dim mlTempo As Long = 0
    ''' <summary>
    ''' Date text in dd/MM/yyyy; it becomes the caller's value only on acceptance.
    ''' </summary>
    Dim msData As String = ""

    ''' <summary>
    ''' sData is ByRef and is changed only when the user accepts; an invalid date input is replaced
    ''' by the session date when logged in, otherwise today.
    ''' </summary>
    Friend Function CarregaForm(ByRef sData As String, ByVal sDataMinima As String, ByVal sDataMaxima As String) As Boolean
        Try
            'Determina a data inicial default
            If IsDate(sData) = False Then
                If goMDI IsNot Nothing Then
                    If goMDI.objSysCOM IsNot Nothing Then
                        If goMDI.objSysCOM.Logado Then
                            Me.msData = goMDI.objSysCOM.SAMD
                        Else
                            Me.msData = Date.Today.ToString("dd/MM/yyyy")
                        End If
                    Else
                        Me.msData = Date.Today.ToString("dd/MM/yyyy")
                    End If
                Else
                    Me.msData = Date.Today.ToString("dd/MM/yyyy")
                End If
            Else
                Me.msData = sData
            End If
            If IsDate(sDataMinima) Then MonthCalendar1.MinDate = DateValue(sDataMinima)
            If IsDate(sDataMaxima) Then MonthCalendar1.MaxDate = DateValue(sDataMaxima)
            ' The string date is converted implicitly to Date when passed to SetDate.
            MonthCalendar1.SetDate(msData)
            Me.ShowDialog()
            If mbOK Then sData = msData
            Return mbOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub MonthCalendar1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MonthCalendar1.MouseUp

        Try
            If mbMouseClick = False Then
                ' First click: the time is recorded and the timer starts. A second MouseUp before
                ' the timer fires counts as a double click.
                mlTempo = Now.Minute * 60000 + Now.Second * 1000 + Now.Millisecond
                mbMouseClick = True
                Timer1.Enabled = True
            Else
                mbMouseClick = False
                Timer1.Enabled = False

                If ValidaFechamento() Then
                    mbOK = True
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MonthCalendar1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MonthCalendar1.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                ' The time is reset to now, so the interval check in ValidaFechamento passes
                ' almost at once and Enter accepts without a double click.
                mlTempo = Now.Minute * 60000 + Now.Second * 1000 + Now.Millisecond
                If ValidaFechamento() Then
                    mbOK = True
                    Me.Close()
                End If
            ElseIf e.KeyCode = Keys.Escape Then
                mbOK = False
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Function ValidaFechamento()
        Dim lTempo As Long

        Try
            If MonthCalendar1.SelectionRange.Start = MonthCalendar1.SelectionRange.End Then
                lTempo = Now.Minute * 60000 + Now.Second * 1000 + Now.Millisecond

                ' Example: a click at 5 min 10.100 s gives 310100 and a second click at 310300
                ' gives 200, which is accepted. Crossing an hour wraps the value and gives a
                ' negative result, which is rejected.
                If lTempo - mlTempo < 250 And lTempo - mlTempo >= 0 Then
                    Me.msData = MonthCalendar1.SelectionRange.Start.ToString("dd/MM/yyyy")
                    Return True
                End If

            End If

            Return False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Ends the double-click window, so the next click is treated as a first click again.
            Timer1.Enabled = False
            mbMouseClick = False
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
