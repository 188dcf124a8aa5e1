Public Class prRichTextBoxTests

    ' A size typed into the toolbar's box applies to the selected text; a size that is no number
    ' or no font size (a letter, 0) leaves the text and its selection as they were, and raises no
    ' error out of the box's event.
    <Fact>
    Public Sub UmTamanhoInvalidoNaoMudaOTextoSelecionadoNemDaErro()
        Using oTela As New Windows.Forms.Form, oEditor As New prRichTextBox
            oTela.Controls.Add(oEditor)
            oTela.Show()
            oEditor.Texto = "Prezado Senhor"
            Dim oTexto = CType(oEditor.Controls.Find("rtbTextArea", True).First(), Windows.Forms.RichTextBox)
            Dim oTamanho = CType(CType(oEditor.Controls.Find("tsToolbar", True).First(), Windows.Forms.ToolStrip).Items("cboFontSize"), Windows.Forms.ToolStripComboBox)
            oTexto.Select(0, 7)
            Dim sRtf As String = oTexto.Rtf
            For Each sTamanho In {"a", "0"}
                Dim oErro = Record.Exception(Sub() oTamanho.Text = sTamanho)
                Assert.True(oErro Is Nothing, sTamanho & ": " & If(oErro Is Nothing, "", oErro.Message))
                Assert.Equal(0, oTexto.SelectionStart)
                Assert.Equal(7, oTexto.SelectionLength)
                Assert.Equal(sRtf, oTexto.Rtf)
            Next
        End Using
    End Sub

End Class
