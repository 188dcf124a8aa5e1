''' <summary>
''' Rich text editor: a bar of controls (picControles: font, size and alignment), the text box
''' (rtfRichTextBox) and a footer (picRodape) with the size of the document. Text is the plain
''' text, TextRTF the formatted one.
''' </summary>
Public Class prEditorRTF
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The bar's panel is enabled only while the text box is editable (see ReadOnly), so disabling
    ''' it turns off every chooser and alignment box at once.
    ''' </summary>
    Private WithEvents picControles As Panel
    Private WithEvents cboFontCombo As ComboBox
    Private WithEvents cboSizeCombo As ComboBox
    Private WithEvents chkAlignLeft As CheckBox
    Private WithEvents chkAlignCenter As CheckBox
    Private WithEvents chkAlignRight As CheckBox
    Private WithEvents rtfRichTextBox As RichTextBox
    Private WithEvents picRodape As Panel
    Private lblTamanho As Label

    ''' <summary>
    ''' Holds the size last computed by AtualizaTamanho; the TamanhoTotal setter writes it without
    ''' updating the footer label.
    ''' </summary>
    Private mdTamanhoTotal As Double = 0
    Private mbFonteTextoVisible As Boolean = True

    Public Sub New()
        picControles = New Panel
        cboFontCombo = New ComboBox
        cboSizeCombo = New ComboBox
        chkAlignLeft = New CheckBox
        chkAlignCenter = New CheckBox
        chkAlignRight = New CheckBox
        rtfRichTextBox = New RichTextBox
        picRodape = New Panel
        lblTamanho = New Label

        picControles.Name = "picControles"
        picControles.Dock = DockStyle.Top
        picControles.Height = 30
        cboFontCombo.Name = "cboFontCombo"
        cboFontCombo.DropDownStyle = ComboBoxStyle.DropDownList
        cboFontCombo.SetBounds(3, 3, 150, 21)
        ' The font list holds every installed family name, and with DropDownList both combos
        ' accept only listed values.
        For Each oFamilia As FontFamily In FontFamily.Families
            cboFontCombo.Items.Add(oFamilia.Name)
        Next
        cboSizeCombo.Name = "cboSizeCombo"
        cboSizeCombo.DropDownStyle = ComboBoxStyle.DropDownList
        cboSizeCombo.SetBounds(157, 3, 50, 21)
        cboSizeCombo.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "24"})
        ' The three alignment boxes are placed left to right from x 211, each 24 wide and stepped
        ' by 26, so they start at 211, 237 and 263.
        Dim iPos As Integer = 211
        For Each oAlinhamento As CheckBox In New CheckBox() {chkAlignLeft, chkAlignCenter, chkAlignRight}
            ' A click toggles the box itself, but chkAlign_Click then resets all three from the
            ' text box, so only the box of the applied alignment stays checked.
            oAlinhamento.Appearance = Appearance.Button
            oAlinhamento.TextAlign = ContentAlignment.MiddleCenter
            oAlinhamento.SetBounds(iPos, 2, 24, 23)
            iPos += 26
        Next
        chkAlignLeft.Name = "chkAlignLeft"
        chkAlignLeft.Text = "E"
        chkAlignCenter.Name = "chkAlignCenter"
        chkAlignCenter.Text = "C"
        chkAlignRight.Name = "chkAlignRight"
        chkAlignRight.Text = "D"
        picControles.Controls.AddRange(New Control() {cboFontCombo, cboSizeCombo, chkAlignLeft, chkAlignCenter, chkAlignRight})

        picRodape.Name = "picRodape"
        picRodape.Dock = DockStyle.Bottom
        picRodape.Height = 20
        lblTamanho.Dock = DockStyle.Fill
        lblTamanho.TextAlign = ContentAlignment.MiddleRight
        picRodape.Controls.Add(lblTamanho)

        rtfRichTextBox.Name = "rtfRichTextBox"
        rtfRichTextBox.Dock = DockStyle.Fill

        ' Docking is laid out from the last added control back to the first, so the Fill box,
        ' added first, takes the space left between the top bar and the footer.
        Me.Controls.Add(rtfRichTextBox)
        Me.Controls.Add(picRodape)
        Me.Controls.Add(picControles)
        Me.Size = New Size(397, 120)
        ' Run once here so the footer shows the size of the empty document before any text change.
        AtualizaTamanho()
    End Sub

    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            ' Setting Text raises the inner box's TextChanged, which refreshes the footer and is
            ' passed on as this control's TextChanged.
            Return rtfRichTextBox.Text
        End Get
        Set(ByVal value As String)
            rtfRichTextBox.Text = value
        End Set
    End Property

    Public Property TextRTF() As String
        Get
            Return rtfRichTextBox.Rtf
        End Get
        Set(ByVal value As String)
            rtfRichTextBox.Rtf = value
        End Set
    End Property

    ''' <summary>
    ''' The font of the whole text, and of what is typed next.
    ''' </summary>
    Public Property FonteTexto() As Font
        Get
            Return rtfRichTextBox.Font
        End Get
        Set(ByVal value As Font)
            rtfRichTextBox.Font = value
            ' Runs that carry their own font would keep it after only Font is set, so the whole
            ' text is selected and given the font, and the caret then goes back to the start with
            ' nothing selected.
            rtfRichTextBox.SelectAll()
            rtfRichTextBox.SelectionFont = value
            rtfRichTextBox.Select(0, 0)
            cboFontCombo.SelectedItem = value.FontFamily.Name
            ' The size is rounded for the combo, so a 9.75-point font selects "10".
            cboSizeCombo.SelectedItem = CStr(CInt(value.SizeInPoints))
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides the font and size choosers of the control bar.
    ''' </summary>
    Public Property FonteTextoVisible() As Boolean
        Get
            Return mbFonteTextoVisible
        End Get
        Set(ByVal value As Boolean)
            ' The value is kept in a field because the combos' Visible reads False whenever the
            ' bar itself is hidden.
            mbFonteTextoVisible = value
            cboFontCombo.Visible = value
            cboSizeCombo.Visible = value
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return rtfRichTextBox.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            rtfRichTextBox.ReadOnly = value
            ' While the text cannot be edited, the formatting bar cannot be used either.
            picControles.Enabled = Not value
        End Set
    End Property

    Public Property ShowBarraControles() As Boolean
        Get
            Return picControles.Visible
        End Get
        Set(ByVal value As Boolean)
            picControles.Visible = value
        End Set
    End Property

    Public Property ShowBarraRodape() As Boolean
        Get
            Return picRodape.Visible
        End Get
        Set(ByVal value As Boolean)
            picRodape.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Size of the formatted document in KB, shown in the footer; it follows every change of the
    ''' text.
    ''' </summary>
    Public Property TamanhoTotal() As Double
        Get
            Return mdTamanhoTotal
        End Get
        Set(ByVal value As Double)
            mdTamanhoTotal = value
        End Set
    End Property

    Private Sub AtualizaTamanho()
        ' The size counts the characters of the RTF markup, not the plain text, so 2560 characters
        ' give 2.5, shown as "2.50 KB".
        mdTamanhoTotal = Math.Round(rtfRichTextBox.Rtf.Length / 1024, 2)
        lblTamanho.Text = "Tamanho: " & Format(mdTamanhoTotal, "0.00") & " KB"
    End Sub

    Private Sub rtfRichTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtfRichTextBox.TextChanged
        Try
            ' The footer is refreshed before TextChanged is raised, so handlers already read the
            ' new TamanhoTotal.
            AtualizaTamanho()
            OnTextChanged(e)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Both combos share this handler, and each combo with nothing selected supplies the value from
    ''' the current font. When SelectionFont is Nothing, the box's own Font is used. The font style
    ''' is kept, and focus returns to the text so typing continues in the new font.
    ''' </summary>
    Private Sub cboFontCombo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFontCombo.SelectionChangeCommitted, cboSizeCombo.SelectionChangeCommitted
        Try
            Dim oFonte As Font = rtfRichTextBox.SelectionFont
            If oFonte Is Nothing Then oFonte = rtfRichTextBox.Font
            Dim sFamilia As String = CStr(IIf(cboFontCombo.SelectedItem Is Nothing, oFonte.FontFamily.Name, cboFontCombo.SelectedItem))
            Dim sTamanho As String = CStr(IIf(cboSizeCombo.SelectedItem Is Nothing, oFonte.SizeInPoints, cboSizeCombo.SelectedItem))
            rtfRichTextBox.SelectionFont = New Font(sFamilia, CSng(sTamanho), oFonte.Style)
            rtfRichTextBox.Focus()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub chkAlign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAlignLeft.Click, chkAlignCenter.Click, chkAlignRight.Click
        Try
            ' Any sender other than the center or right box applies Left.
            If sender Is chkAlignCenter Then
                rtfRichTextBox.SelectionAlignment = HorizontalAlignment.Center
            ElseIf sender Is chkAlignRight Then
                rtfRichTextBox.SelectionAlignment = HorizontalAlignment.Right
            Else
                rtfRichTextBox.SelectionAlignment = HorizontalAlignment.Left
            End If
            AtualizaAlinhamento()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub rtfRichTextBox_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtfRichTextBox.SelectionChanged
        ' Moving the caret into a paragraph with another alignment makes the boxes follow it.
        AtualizaAlinhamento()
    End Sub

    Private Sub AtualizaAlinhamento()
        ' Mono's RichTextBox throws reading the alignment where the text has wrapped to another
        ' line; the boxes then keep what they show.
        Try
            chkAlignLeft.Checked = (rtfRichTextBox.SelectionAlignment = HorizontalAlignment.Left)
            chkAlignCenter.Checked = (rtfRichTextBox.SelectionAlignment = HorizontalAlignment.Center)
            chkAlignRight.Checked = (rtfRichTextBox.SelectionAlignment = HorizontalAlignment.Right)
        Catch ex As NullReferenceException
        End Try
    End Sub

End Class
