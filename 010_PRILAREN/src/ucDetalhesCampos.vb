''' <summary>
''' Base of the read-only detail panels of frmDetalhesProcesso that only list fields: one labelled
''' field per row, top to bottom.
''' </summary>
Public Class ucDetalhesCampos
    Inherits UserControl

    Private ReadOnly pnlCampos As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}

    Public Sub New()
        Controls.Add(pnlCampos)
    End Sub

    ''' <summary>
    ''' Adds a read-only field; an empty value is left out.
    ''' </summary>
    Protected Sub AdicionaCampo(ByVal sRotulo As String, ByVal oValor As Object)
        Dim sValor As String = IIf(oValor Is Nothing, "", CStr(oValor))
        If sValor.Trim = String.Empty Then Return
        Dim oCampo As New JalsaRia.prTextBox With {.LabelText = sRotulo, .LeftControl = 150, .Width = 600, .Text = sValor}
        oCampo.ReadOnly_ = True
        pnlCampos.Controls.Add(oCampo)
    End Sub

    ''' <summary>
    ''' A date as dd/MM/yyyy, or "" for an unset one.
    ''' </summary>
    Protected Shared Function FormataData(ByVal dData As Date) As String
        Return IIf(dData = Date.MinValue, "", dData.ToString("dd/MM/yyyy"))
    End Function

    ''' <summary>
    ''' The event's code and description.
    ''' </summary>
    Protected Sub AdicionaEvento(ByVal oEvento As Object, ByVal dData As Date)
        If oEvento IsNot Nothing Then AdicionaCampo("Evento:", oEvento.codEvento & " - " & oEvento.descricao)
        AdicionaCampo("Data:", FormataData(dData))
    End Sub

End Class
