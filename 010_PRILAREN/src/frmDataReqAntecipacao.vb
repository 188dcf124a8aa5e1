''' <summary>
''' Asks the date of the antecipation request: not before the case was opened, not after today.
''' </summary>
Public Class frmDataReqAntecipacao
    Inherits Form

    Private ReadOnly dtpData As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Location = New Point(130, 12), .Width = 110}
    Private WithEvents PrOkCancelarAjuda1 As New JalsaRia.prOkCancelarAjuda With {.Dock = DockStyle.Bottom, .Height = 29}
    Private mdInstauracao As Date
    Private mbOK As Boolean

    Public Sub New()
        Me.Text = "Data do Requerimento de Antecipação"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(300, 80)
        Controls.Add(New Label With {.Text = "Data:", .Location = New Point(12, 15), .AutoSize = True})
        Controls.Add(dtpData)
        Controls.Add(PrOkCancelarAjuda1)
    End Sub

    ''' <summary>
    ''' The date chosen.
    ''' </summary>
    Public ReadOnly Property Data() As Date
        Get
            Return dtpData.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Shows the dialog; True when a date was confirmed.
    ''' </summary>
    Public Function CarrregaForm(ByVal dInstauracao As Date) As Boolean
        mdInstauracao = dInstauracao.Date
        dtpData.Value = Date.Today
        goGeral.ShowForm(Me, True)
        Return mbOK
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        If Data < mdInstauracao OrElse Data > Date.Today Then
            goGeral.FunGen.Aviso("A data deve estar entre a instauração (" & mdInstauracao.ToString("dd/MM/yyyy") & ") e hoje.", Nothing)
            Return
        End If
        mbOK = True
        Me.Close()
    End Sub

End Class
