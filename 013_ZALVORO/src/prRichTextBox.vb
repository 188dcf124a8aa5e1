' Wraps a rich text area with a formatting toolbar: font name and size combo boxes, bold, italic
' and underline toggles, three alignment buttons and two colour buttons. Toolbar handlers work on
' the text area's current selection, mostly by stepping through it one character at a time and
' then restoring the original range. When the selection moves, the combo boxes and toggle states
' are refreshed to match it. A shared flag stops that refresh from feeding back into the combo box
' handlers. Public properties hide individual tools, switch read-only mode, and expose the content
' as plain text or RTF.
Imports System
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing.Text
Imports System.ComponentModel

''' <summary>
''' Composite control joining rtbTextArea with tsToolbar; the designer part supplies the controls,
''' and this part wires their events and the public switches that show or hide each tool.
''' </summary>
Public Class prRichTextBox

    ''' <summary>
    ''' Reentrancy guard that is true only while rtbTextArea_SelectionChanged writes into the combo
    ''' boxes, so their TextChanged handlers return at once instead of reformatting the selection
    ''' with the values just read from it.
    ''' </summary>
    Private mbSelecionando As Boolean = False
    ''' <summary>
    ''' One flag per tool, mirrored by the Habilitar* properties; AtualizaToolStrip combines them
    ''' into group visibility, so a flag only hides its own button, while a whole group's separator
    ''' hides only when every flag in that group is false.
    ''' </summary>
    Private bHabilitaNegrito As Boolean = True
    Private bHabilitaItalico As Boolean = True
    Private bHabilitaSublinhado As Boolean = True
    Private bHabilitaEsquerda As Boolean = True
    Private bHabilitaCentralizado As Boolean = True
    Private bHabilitaDireita As Boolean = True
    Private bHabilitaFontColor As Boolean = True
    Private bHabilitaHighlight As Boolean = True
    Private bHabilitaFonts As Boolean = True
    Private bHabilitaFontSize As Boolean = True
    Private bHabilitaReadOnly As Boolean = False
    ''' <summary>
    ''' Font of the most recent one-character selection, written only by
    ''' rtbTextArea_SelectionChanged.
    ''' </summary>
    Private fFonteAtual As Font

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        CarregaFontNames()
    End Sub

    ''' <summary>
    ''' Fills the font-name combo and its autocomplete source from the same installed-family list,
    ''' then sets the default texts; runs from the constructor after InitializeComponent because it
    ''' needs the designer-created combos.
    ''' </summary>
    Private Sub CarregaFontNames()
        Dim oFonteCol As InstalledFontCollection = New InstalledFontCollection()
        Dim oFonteFamilia As FontFamily
        Dim oStrCol As New AutoCompleteStringCollection()
        Try
            'Limpa a coleção de fontes
            Me.cboFontName.Items.Clear()

            'Carrega a combobox com as fontes disponíveis.
            For Each oFonteFamilia In oFonteCol.Families
                Me.cboFontName.Items.Add(oFonteFamilia.Name)
                oStrCol.Add(oFonteFamilia.Name)
            Next

            ' Setting Text raises the combo's TextChanged handler, but with an empty text area the
            ' selection has length 0, so that handler's per-character loop does nothing; "Arial"
            ' is written as text whether or not it appears in the list.
            Me.cboFontName.Text = "Arial"
            Me.cboFontSize.Text = "12"
            Me.cboFontName.AutoCompleteMode = AutoCompleteMode.Suggest
            Me.cboFontName.AutoCompleteSource = AutoCompleteSource.CustomSource
            Me.cboFontName.AutoCompleteCustomSource = oStrCol
        Catch e As Exception
            ' Like every other handler in this class, failures are rethrown as a plain Exception
            ' with the same message and the original as InnerException, so callers lose the
            ' original exception type.
            Throw New Exception(e.Message, e)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the selection's font style and alignment onto the toolbar toggles, then recomputes
    ''' toolbar layout; called from selection changes and from every Habilitar* setter.
    ''' </summary>
    Private Sub AtualizaMenus()
        ' Atualiza os menus conforme a seleção do usuário
        Try
            With Me.rtbTextArea
                ' SelectionFont is Nothing when the selection mixes fonts, and the three style
                ' toggles then keep whatever state they had before.
                If Not .SelectionFont Is Nothing Then
                    Me.btnBold.Checked = .SelectionFont.Bold
                    Me.btnItalic.Checked = .SelectionFont.Italic
                    Me.btnUnderline.Checked = .SelectionFont.Underline
                End If

                If .SelectionAlignment = HorizontalAlignment.Center Then
                    Me.btnLeftAlign.Checked = False
                    Me.btnCenterAlign.Checked = True
                    Me.btnRightAlign.Checked = False
                Else
                    ' Any alignment other than Center or Right, Left included, lights only the
                    ' left button, so exactly one alignment button is checked after this block.
                    If .SelectionAlignment = HorizontalAlignment.Right Then
                        Me.btnLeftAlign.Checked = False
                        Me.btnCenterAlign.Checked = False
                        Me.btnRightAlign.Checked = True
                    Else
                        Me.btnLeftAlign.Checked = True
                        Me.btnCenterAlign.Checked = False
                        Me.btnRightAlign.Checked = False
                    End If
                End If
            End With
            AtualizaToolStrip()
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try

    End Sub

    ''' <summary>
    ''' Shows each separator when at least one tool of its group is enabled, and hides the whole
    ''' toolbar once all groups and both combos are off; for example SomenteLeitura = True clears
    ''' every flag, so the toolbar disappears and the text area fills the control.
    ''' </summary>
    Private Sub AtualizaToolStrip()
        'Atualiza o toolstrip, separando por grupos diferentes de funcionalidade
        Try
            Dim bHabilitaGrupoFontStyles As Boolean = Me.bHabilitaNegrito Or Me.bHabilitaItalico Or Me.bHabilitaSublinhado
            Dim bHabilitaGrupoAlinhaTexto As Boolean = Me.bHabilitaCentralizado Or Me.bHabilitaDireita Or Me.bHabilitaEsquerda
            Dim bHabilitaGrupoCores As Boolean = Me.bHabilitaFontColor Or Me.bHabilitaHighlight

            Me.tsSeparator1.Visible = bHabilitaGrupoFontStyles
            Me.tsSeparator2.Visible = bHabilitaGrupoAlinhaTexto
            Me.tsSeparator3.Visible = bHabilitaGrupoCores

            Me.tsToolbar.Visible = bHabilitaGrupoFontStyles Or bHabilitaGrupoAlinhaTexto Or _
            bHabilitaGrupoCores Or bHabilitaFonts Or bHabilitaFontSize
            If Not (bHabilitaGrupoFontStyles Or bHabilitaGrupoAlinhaTexto Or _
            bHabilitaGrupoCores Or bHabilitaFonts Or bHabilitaFontSize) Then
                ' With the toolbar hidden the text area takes the whole surface; otherwise docking
                ' is removed and its designer bounds apply, leaving room for the toolbar.
                Me.rtbTextArea.Dock = DockStyle.Fill
            Else
                Me.rtbTextArea.Dock = DockStyle.None
            End If
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the typed or chosen font name to every selected character while keeping each
    ''' character's own size, style and unit, which a single assignment to SelectionFont on a mixed
    ''' range could not do.
    ''' </summary>
    Private Sub cboFontName_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboFontName.TextChanged
        'Mudando o texto selecionado para o selecionado em cboFontNames
        Dim iInteresse As Integer, iPos As Integer, iInicio As Integer
        Try
            ' True when rtbTextArea_SelectionChanged is the one changing the text, so nothing is
            ' reapplied.
            If mbSelecionando = True Then
                Return
            End If

            If cboFontName.Text = "" Then
                ' Setting Text here raises TextChanged again, so the nested call applies Arial to
                ' the selection before this call goes on to apply it as well.
                cboFontName.Text = "Arial"
            End If

            With Me.rtbTextArea
                iInicio = .SelectionStart
                ' Index of the last selected character; for SelectionStart 5 and SelectionLength 3
                ' it is 7, so characters 5, 6 and 7 are visited, and for an empty selection it is
                ' one less than the start so the loop is skipped.
                iInteresse = .SelectionStart + .SelectionLength - 1
                For iPos = iInicio To iInteresse
                    ' Each one-character Select raises SelectionChanged, whose length-1 branch
                    ' only stores the font and leaves the combo boxes untouched.
                    .Select(iPos, 1)
                    .SelectionFont = New Font(Me.cboFontName.Text, .SelectionFont.Size, .SelectionFont.Style, .SelectionFont.Unit)
                Next
                ' Restores the original range, Select(5, 3) in the example above, or the bare
                ' caret when nothing was selected; this final SelectionChanged refreshes the
                ' toggles and combo boxes under the guard.
                .Select(iInicio, iInteresse + 1 - iInicio)
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Same per-character walk as the font-name handler, but replacing only the size and keeping
    ''' each character's name, style and unit.
    ''' </summary>
    Private Sub cboFontSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFontSize.TextChanged
        'Mudando o texto selecionado para o selecionado em cboFontNames
        Dim iInteresse As Integer, iPos As Integer, iInicio As Integer
        Try
            If mbSelecionando = True Then
                Return
            End If

            ' A blank size falls back to 12. Non-numeric text makes Convert.ToSingle throw, using
            ' the current culture's decimal separator, and a size of 0 makes New Font throw.
            If cboFontSize.Text.Trim() = "" Then
                cboFontSize.Text = "12"
            End If

            With Me.rtbTextArea
                iInicio = .SelectionStart
                iInteresse = .SelectionStart + .SelectionLength - 1
                For iPos = iInicio To iInteresse
                    .Select(iPos, 1)
                    .SelectionFont = New Font(.SelectionFont.Name, Convert.ToSingle(Me.cboFontSize.Text), .SelectionFont.Style, .SelectionFont.Unit)
                Next
                .Select(iInicio, iInteresse + 1 - iInicio)
            End With
        Catch ex As Exception
            ' Such a size is not applied: the text keeps its font and the selection is restored.
            Me.rtbTextArea.Select(iInicio, iInteresse + 1 - iInicio)
        End Try
    End Sub

    ''' <summary>
    ''' Routes selection changes to the toolbar: caret and multi-character selections refresh the
    ''' toggles and combos, while one-character selections, which the formatting loops produce on
    ''' every step, only record the font.
    ''' </summary>
    Private Sub rtbTextArea_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtbTextArea.SelectionChanged
        ' Fonte ou texto sendo selecionado muda. Atualiza controles de acordo.
        Try
            If mbSelecionando = True Then
                Return
            End If


            ' Raised before the combo boxes are written so their TextChanged handlers see the
            ' guard and return, even when the text written is blank.
            mbSelecionando = True

            If Me.rtbTextArea.SelectionLength = 0 Then
                AtualizaMenus()
                Me.cboFontName.Text = Me.rtbTextArea.SelectionFont.Name
                ' At the caret SelectionFont describes the insertion point, and its size is taken
                ' in points; the Single is converted implicitly to the combo's text.
                Me.cboFontSize.Text = Me.rtbTextArea.SelectionFont.SizeInPoints
            Else
                If Me.rtbTextArea.SelectionLength = 1 Then
                    ' Skipping the toolbar refresh here keeps the per-character loops in this
                    ' class from rewriting the combo boxes on each step.
                    fFonteAtual = Me.rtbTextArea.SelectionFont
                Else
                    AtualizaMenus()
                    ' A range spanning several fonts has no single SelectionFont, so both combos
                    ' are blanked; the guard keeps the font-name handler's Arial fallback from
                    ' running for that blank.
                    If Me.rtbTextArea.SelectionFont Is Nothing Then
                        Me.cboFontName.Text = ""
                        Me.cboFontSize.Text = ""
                    Else
                        Me.cboFontName.Text = Me.rtbTextArea.SelectionFont.Name
                        ' Uses Size rather than SizeInPoints, so the two branches agree only when
                        ' the font's unit is points.
                        Me.cboFontSize.Text = Me.rtbTextArea.SelectionFont.Size
                    End If
                End If
            End If

        Catch ex As Exception
            'Impedir que não haja seleção :)
        Finally
            ' Resetting in Finally means a failure in the swallowed Catch above never leaves the
            ' guard stuck and the combo boxes permanently inert.
            mbSelecionando = False
        End Try
    End Sub

    ''' <summary>
    ''' Toggles bold over the selection one character at a time, rebuilding each font so its italic,
    ''' underline and strikeout bits, unit and character set survive.
    ''' </summary>
    Private Sub btnBold_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBold.Click
        'UFA! Alterando o mais simples :)
        Dim bEstaNegrito As Boolean, i As Integer, iInicio As Integer, iFim As Integer
        Try
            bEstaNegrito = False
            With Me.rtbTextArea
                iInicio = .SelectionStart
                iFim = .SelectionStart + .SelectionLength - 1
                For i = iInicio To iFim
                    .Select(i, 1)
                    If i = iInicio Then
                        ' The first character decides the direction for the whole range: if it is
                        ' bold, every selected character loses bold, even ones that were not bold.
                        bEstaNegrito = .SelectionFont.Bold
                    End If
                    If bEstaNegrito Then
                        'Se está negrito, torna em não-negrito
                        Me.rtbTextArea.SelectionFont = New Font(.SelectionFont.Name, .SelectionFont.Size, _
                        IIf(.SelectionFont.Italic, FontStyle.Italic, 0) Or IIf(.SelectionFont.Underline, FontStyle.Underline, 0) Or IIf(.SelectionFont.Strikeout, FontStyle.Strikeout, 0), _
                        .SelectionFont.Unit, .SelectionFont.GdiCharSet)
                        ' Written on each pass but always to the same value, so after the loop the
                        ' button shows the direction chosen by the first character.
                        Me.btnBold.Checked = False
                    Else
                        'Se não está negrito, torna em negrito
                        Me.rtbTextArea.SelectionFont = New Font(.SelectionFont.Name, .SelectionFont.Size, _
                        FontStyle.Bold Or IIf(.SelectionFont.Italic, FontStyle.Italic, 0) Or IIf(.SelectionFont.Underline, FontStyle.Underline, 0) Or IIf(.SelectionFont.Strikeout, FontStyle.Strikeout, 0), _
                        .SelectionFont.Unit, .SelectionFont.GdiCharSet)
                        Me.btnBold.Checked = True
                    End If
                Next
                ' With an empty selection the loop never runs, no formatting changes, and this
                ' only reselects the caret before focus goes back to the text area from the
                ' toolbar.
                .Select(iInicio, iFim + 1 - iInicio)
                .Focus()
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same first-character rule as bold: the italic state of the first selected character sets
    ''' italic on or off for every character, keeping underline, bold and strikeout.
    ''' </summary>
    Private Sub btnItalic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnItalic.Click
        ' Fontes italico
        Dim bEstaItalico As Boolean, i As Integer, iInicio As Integer, iFim As Integer
        Try
            bEstaItalico = False

            With Me.rtbTextArea
                iInicio = .SelectionStart
                iFim = .SelectionStart + .SelectionLength - 1
                For i = iInicio To iFim
                    .Select(i, 1)
                    If i = iInicio Then
                        bEstaItalico = .SelectionFont.Italic
                    End If
                    If bEstaItalico Then
                        'Se está italico, torna em não-italico
                        Me.rtbTextArea.SelectionFont = New Font(.SelectionFont.Name, .SelectionFont.Size, _
                        IIf(.SelectionFont.Underline, FontStyle.Underline, 0) Or IIf(.SelectionFont.Bold, FontStyle.Bold, 0) Or IIf(.SelectionFont.Strikeout, FontStyle.Strikeout, 0), _
                        .SelectionFont.Unit, .SelectionFont.GdiCharSet)
                        Me.btnItalic.Checked = False
                    Else
                        'Se não está italico, torna em italico
                        Me.rtbTextArea.SelectionFont = New Font(.SelectionFont.Name, .SelectionFont.Size, _
                        FontStyle.Italic Or IIf(.SelectionFont.Underline, FontStyle.Underline, 0) Or IIf(.SelectionFont.Bold, FontStyle.Bold, 0) Or IIf(.SelectionFont.Strikeout, FontStyle.Strikeout, 0), _
                        .SelectionFont.Unit, .SelectionFont.GdiCharSet)
                        Me.btnItalic.Checked = True
                    End If
                Next
                .Select(iInicio, iFim + 1 - iInicio)
                .Focus()
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same scheme for underline: the first character's underline state decides the direction for
    ''' the range, and italic, bold and strikeout are carried over per character.
    ''' </summary>
    Private Sub btnUnderline_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUnderline.Click
        'ToolStripButton Underline... fontes sublinhadas
        Dim bTaSublinhado As Boolean, i As Integer, iInicio As Integer, iFim As Integer
        Try
            bTaSublinhado = False
            With Me.rtbTextArea
                iInicio = .SelectionStart
                iFim = .SelectionStart + .SelectionLength - 1
                For i = iInicio To iFim
                    .Select(i, 1)
                    If i = iInicio Then
                        bTaSublinhado = .SelectionFont.Underline
                    End If
                    If bTaSublinhado Then
                        'Se está sublinhado, torna em não-sublinhado
                        Me.rtbTextArea.SelectionFont = New Font(.SelectionFont.Name, .SelectionFont.Size, _
                        IIf(.SelectionFont.Italic, FontStyle.Italic, 0) Or IIf(.SelectionFont.Bold, FontStyle.Bold, 0) Or IIf(.SelectionFont.Strikeout, FontStyle.Strikeout, 0), _
                        .SelectionFont.Unit, .SelectionFont.GdiCharSet)
                        Me.btnUnderline.Checked = False
                    Else
                        'Se não está sublinhado, torna em sublinhado
                        Me.rtbTextArea.SelectionFont = New Font(.SelectionFont.Name, .SelectionFont.Size, _
                        FontStyle.Underline Or IIf(.SelectionFont.Italic, FontStyle.Italic, 0) Or IIf(.SelectionFont.Bold, FontStyle.Bold, 0) Or IIf(.SelectionFont.Strikeout, FontStyle.Strikeout, 0), _
                        .SelectionFont.Unit, .SelectionFont.GdiCharSet)
                        Me.btnUnderline.Checked = True
                    End If
                Next
                .Select(iInicio, iFim + 1 - iInicio)
                .Focus()
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    'Alinhamento do Texto
    Private Sub btnLeftAlign_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLeftAlign.Click
        ' Unlike the center and right buttons this does not toggle; clicking it always leaves the
        ' paragraphs left-aligned.
        Try
            Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Left

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnCenterAlign_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCenterAlign.Click
        Try
            ' Clicking center on text that is already centred falls back to left alignment, so the
            ' button acts as an on/off toggle.
            If Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Center Then
                Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Left
            Else
                Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Center
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnRightAlign_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRightAlign.Click
        'Usamos os métodos do RichTextBox para alterar
        'o alinhamento do texto
        Try
            ' Same toggle as center: right-aligned paragraphs return to left, any other alignment
            ' becomes right.
            If Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Right Then
                Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Left
            Else
                Me.rtbTextArea.SelectionAlignment = HorizontalAlignment.Right
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnFontColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFontColor.Click
        'Usamos os métodos do RichTextBox para alterar a cor da fonte
        Try
            ' Cancelling the dialog leaves the text colour unchanged; the same cdColor instance
            ' serves both colour buttons, so it opens on whichever colour was picked last.
            If Me.cdColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.rtbTextArea.SelectionColor = Me.cdColor.Color
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnHighlight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighlight.Click
        'Usamos os métodos do RichTextBox para alterar o backcolor do texto
        Try

            If Me.cdColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Sets the background behind the selected text, not the control's BackColor, and
                ' only when the dialog returns OK.
                Me.rtbTextArea.SelectionBackColor = Me.cdColor.Color
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each Habilitar* setter stores its flag, hides the toolbar item found by name, so the item's
    ''' Name must match the key, and calls AtualizaMenus so separators and docking follow.
    ''' </summary>
    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alterar a formatação do texto para negrito")> _
    Public Property HabilitarNegrito() As Boolean
        Get
            Return Me.bHabilitaNegrito
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaNegrito = Value
            Me.tsToolbar.Items("btnBold").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alterar a formatação do texto para itálico")> _
    Public Property HabilitarItalico() As Boolean
        Get
            Return Me.bHabilitaItalico
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaItalico = Value
            Me.tsToolbar.Items("btnItalic").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alterar a formatação do texto para sublinhado")> _
    Public Property HabilitarSublinhado() As Boolean
        Get
            Return Me.bHabilitaSublinhado
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaSublinhado = Value
            Me.tsToolbar.Items("btnUnderline").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alinhamento do texto à esquerda")> _
    Public Property HabilitarEsquerda() As Boolean
        Get
            Return Me.bHabilitaEsquerda
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaEsquerda = Value
            Me.tsToolbar.Items("btnLeftAlign").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alinhamento do texto centralizado")> _
    Public Property HabilitarCentralizado() As Boolean
        Get
            Return Me.bHabilitaCentralizado
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaCentralizado = Value
            Me.tsToolbar.Items("btnCenterAlign").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alinhamento do texto à direita")> _
    Public Property HabilitarDireita() As Boolean
        Get
            Return Me.bHabilitaDireita
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaDireita = Value
            Me.tsToolbar.Items("btnRightAlign").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alterar a cor da fonte")> _
    Public Property HabilitarFontColor() As Boolean
        Get
            Return Me.bHabilitaFontColor
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaFontColor = Value
            Me.tsToolbar.Items("btnFontColor").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita funcionalidade de alterar o backcolor do texto")> _
    Public Property HabilitarHighlight() As Boolean
        Get
            Return Me.bHabilitaHighlight
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaHighlight = Value
            Me.tsToolbar.Items("btnHighlight").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita combobox para selecionar o tipo da fonte")> _
    Public Property HabilitarFonts() As Boolean
        Get
            Return Me.bHabilitaFonts
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaFonts = Value
            Me.tsToolbar.Items("cboFontName").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    <DefaultValue(True)> _
    <Description("Habilita combobox para selecionar o tamanho da fonte")> _
    Public Property HabilitarFontSize() As Boolean
        Get
            Return Me.bHabilitaFontSize
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaFontSize = Value
            Me.tsToolbar.Items("cboFontSize").Visible = Value
            Me.AtualizaMenus()
        End Set
    End Property

    ''' <summary>
    ''' Drives all ten Habilitar* setters to the opposite value, each one refreshing the toolbar,
    ''' then locks the text area; setting it back to False turns every tool on, including any hidden
    ''' earlier one by one.
    ''' </summary>
    <DefaultValue(False)> _
    <Description("Habilita funcionalidade da caixa de texto somente como leitura, ocultando os demais controles da ToolBar do componente.")> _
    Public Property SomenteLeitura() As Boolean
        Get
            Return Me.bHabilitaReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me.bHabilitaReadOnly = Value
            Me.HabilitarFonts = Not Me.bHabilitaReadOnly
            Me.HabilitarFontSize = Not Me.bHabilitaReadOnly

            Me.HabilitarEsquerda = Not Me.bHabilitaReadOnly
            Me.HabilitarCentralizado = Not Me.bHabilitaReadOnly
            Me.HabilitarDireita = Not Me.bHabilitaReadOnly

            Me.HabilitarNegrito = Not Me.bHabilitaReadOnly
            Me.HabilitarItalico = Not Me.bHabilitaReadOnly
            Me.HabilitarSublinhado = Not Me.bHabilitaReadOnly

            Me.HabilitarFontColor = Not Me.bHabilitaReadOnly
            Me.HabilitarHighlight = Not Me.bHabilitaReadOnly

            Me.rtbTextArea.ReadOnly = Me.bHabilitaReadOnly
            Me.AtualizaMenus()
        End Set
    End Property

    ''' <summary>
    ''' Plain-text view of the content; reading it drops formatting, and assigning through it
    ''' replaces the content with trimmed text, so RtfText is the route that keeps formatting.
    ''' </summary>
    Public Property Texto() As String
        Get
            Return Me.rtbTextArea.Text
        End Get
        Set(ByVal Value As String)
            ' Leading and trailing whitespace is removed before assignment, and a Nothing value
            ' throws here when Trim is called.
            Me.rtbTextArea.Text = Value.Trim
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to the inner text area's MaxLength.
    ''' </summary>
    Public Property MaxLength() As Integer
        Get
            Return Me.rtbTextArea.MaxLength
        End Get
        Set(ByVal Value As Integer)
            Me.rtbTextArea.MaxLength = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the inner text area's full RTF markup, including the fonts, colours and
    ''' alignment set through the toolbar.
    ''' </summary>
    Public Property RtfText() As String
        Get
            Return Me.rtbTextArea.Rtf
        End Get
        Set(ByVal Value As String)
            Me.rtbTextArea.Rtf = Value
        End Set
    End Property

End Class
