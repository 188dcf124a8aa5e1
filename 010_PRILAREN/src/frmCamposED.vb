''' <summary>
''' Base of the small edit forms of a table record (ED): one labelled field per property, filled
''' from the record and written back to it on OK, where the derived form saves it through its
''' service. Modes: "I" include, "A" alter, "D" details (read-only).
''' </summary>
Public Class frmCamposED
    Inherits Form

    Private ReadOnly pnlCampos As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True, .Padding = New Padding(6)}
    Protected WithEvents PrOkCancelarAjuda1 As New JalsaRia.prOkCancelarAjuda With {.Dock = DockStyle.Bottom, .Height = 29}
    Private ReadOnly moCampos As New List(Of KeyValuePair(Of String, JalsaRia.prTextBox))
    Private ReadOnly moObrigatorios As New List(Of String)
    Protected moED As Object
    Protected msFuncao As String
    Private mbOK As Boolean

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(520, 240)
        Controls.Add(pnlCampos)
        Controls.Add(PrOkCancelarAjuda1)
    End Sub

    ''' <summary>
    ''' Adds the field of property sPropriedade of the record.
    ''' </summary>
    Protected Sub AdicionaCampo(ByVal sPropriedade As String, ByVal sRotulo As String, Optional ByVal bObrigatorio As Boolean = False)
        Dim oCampo As New JalsaRia.prTextBox With {.Name = "pr" & sPropriedade, .LabelText = sRotulo, .LeftControl = 130, .Width = 480}
        moCampos.Add(New KeyValuePair(Of String, JalsaRia.prTextBox)(sPropriedade, oCampo))
        If bObrigatorio Then moObrigatorios.Add(sPropriedade)
        pnlCampos.Controls.Add(oCampo)
    End Sub

    ''' <summary>
    ''' Shows the record in mode sFuncao (modal); True when it was saved, the record then holding
    ''' what the service returned.
    ''' </summary>
    Protected Function CarregaCampos(ByVal oED As Object, ByVal sFuncao As String, ByVal sTitulo As String) As Boolean
        moED = oED
        msFuncao = sFuncao
        Me.Text = IIf(sFuncao = "I", "Novo ", IIf(sFuncao = "A", "Editar ", "Detalhes ")) & sTitulo
        For Each oCampo As KeyValuePair(Of String, JalsaRia.prTextBox) In moCampos
            Dim oValor As Object = CallByName(oED, oCampo.Key, CallType.Get)
            oCampo.Value.Text = IIf(oValor Is Nothing, "", CStr(oValor))
            oCampo.Value.ReadOnly_ = (sFuncao = "D")
        Next
        PrOkCancelarAjuda1.ReadOnly = (sFuncao = "D")
        goGeral.ShowForm(Me, True)
        Return mbOK
    End Function

    ''' <summary>
    ''' Saves the record through the table's service ("I" inclui, "A" altera) and returns what the
    ''' service returned.
    ''' </summary>
    Protected Overridable Function Grava(ByVal oED As Object, ByVal sFuncao As String) As Object
        Return oED
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim oAnterior As Object = Nothing
        Try
            For Each oCampo As KeyValuePair(Of String, JalsaRia.prTextBox) In moCampos
                If moObrigatorios.Contains(oCampo.Key) AndAlso oCampo.Value.Text.Trim = String.Empty Then
                    goGeral.FunGen.Aviso(oCampo.Value.LabelText.TrimEnd(":"c) & " deve ser informado.", Nothing)
                    Return
                End If
            Next
            ' The record is the caller's (the list row's): until it is saved, its old values are kept.
            oAnterior = Activator.CreateInstance(moED.GetType)
            JalsaRia.CFunGen.ClonarObjeto(oAnterior, moED)
            For Each oCampo As KeyValuePair(Of String, JalsaRia.prTextBox) In moCampos
                Dim oPropriedade As Reflection.PropertyInfo = moED.GetType.GetProperty(oCampo.Key)
                If oCampo.Value.Text.Trim = String.Empty AndAlso oPropriedade.PropertyType IsNot GetType(String) Then Continue For
                oPropriedade.SetValue(moED, Convert.ChangeType(oCampo.Value.Text.Trim, oPropriedade.PropertyType), Nothing)
                Dim oEspecificado As Reflection.PropertyInfo = moED.GetType.GetProperty(oCampo.Key & "Specified")
                If oEspecificado IsNot Nothing Then oEspecificado.SetValue(moED, True, Nothing)
            Next
            Dim oRetorno As Object = Grava(moED, msFuncao)
            oAnterior = Nothing
            If oRetorno IsNot Nothing AndAlso oRetorno IsNot moED Then JalsaRia.CFunGen.ClonarObjeto(moED, oRetorno)
            goGeral.FunGen.Aviso(IIf(msFuncao = "I", "Registro incluído com sucesso!", "Registro alterado com sucesso!"), Nothing)
            mbOK = True
            Me.Close()
        Catch ex As Exception
            If oAnterior IsNot Nothing Then JalsaRia.CFunGen.ClonarObjeto(moED, oAnterior)
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
