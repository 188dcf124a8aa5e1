''' <summary>
''' The automatic instruction of GPD requests, which the requests module (PRAGPDREQ) carries out:
''' the form hands it the requests and shows its report.
''' </summary>
Public Class frmInstrucaoAutomatica
    Inherits Form

    Private ReadOnly txtResultado As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

    Public Sub New(ByVal lstNroRequerimento As List(Of Nullable(Of Long)))
        Me.Text = "Instrução Automática"
        Me.ClientSize = New Size(600, 320)
        Controls.Add(txtResultado)
        If goGpdReq Is Nothing Then
            goGeral.FunGen.Aviso("Módulo PRAGPDREQ não carregado!", Nothing)
            Return
        End If
        txtResultado.Text = CStr(goGpdReq.CEspecifica.InstrucaoAutomatica(lstNroRequerimento.ToArray))
        goGeral.ShowForm(Me)
    End Sub

End Class
