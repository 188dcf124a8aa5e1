' A Windows Forms field that shows a caption label beside either a plain text box or a masked text
' box, and runs every typed, pasted or assigned character through ValidaCaractere according to the
' field type, case, accent and character-table settings. Typed keys are filtered one at a time in
' KeyPress, which sets mbDigitando so the TextChanged that follows does not filter again. Any
' other change, such as the Text setter, a paste or the autocomplete padding, is filtered as a
' whole in the inner TextChanged handler. That handler uses mbTextChangedEvent to ignore the
' change its own rewrite causes, then stores m_text and raises the control's own TextChanged.
' Shortcuts and the context menu send cut, copy, paste, delete and undo to whichever box is
' visible; paste first swaps the clipboard for a filtered copy. ComMascara must be set before
' Mask, Multiline and ScrollBars, because those setters read it.
Imports System.Windows.Forms
Imports System.Linq
Imports JalsaRia.CFunGen
Imports System.ComponentModel

''' <summary>
''' The class is MustInherit, so only derived controls reach a form; the default event is the
''' TextChanged declared below, which reports the text after filtering.
''' </summary>
<DefaultEvent("TextChanged")> _
Public MustInherit Class prTextBase
    Inherits UserControl

    ''' <summary>
    ''' Members up to SomenteTabelaAceitos take 0 to 6 implicitly; the rest have fixed values. Only
    ''' the fixed ones change layout in the Tipo setter. Wherever the type is used for validation,
    ''' it is converted by its numeric value to CFunGen.enTipo.
    ''' </summary>
    Public Enum enTipo
        Alfanumerico
        Numerico
        NumericoComDecimais
        Alfabetico
        AlfabeticoComEspacos
        AlfabeticoComNumeros
        SomenteTabelaAceitos

        VeiculoNroRENAVAM = 10
        VeiculoNroMotor = 11
        VeiculoNroCaixaCambio = 12
        VeiculoAnoFabricacao = 13
        VeiculoAnoModelo = 14
        VeiculoCilindradas = 15
        VeiculoPotencia = 16
        VeiculoMarca = 17
        VeiculoNroEixos = 18
        VeiculoLotacao = 19
        VeiculoNroCRV = 20
        VeiculoNroProcesso = 21
        VeiculoRTB = 22
        NomePessoa = 30
        CampoObservacao = 31
    End Enum

#Region "Const"

    ''' <summary>
    ''' Maximum lengths that the Tipo setter writes into TextBox1.MaxLength; the masked box is not
    ''' limited by them.
    ''' </summary>
    Private Const iTamVeiculoNroRENAVAM As Integer = 9
    Private Const iTamVeiculoNroMotor As Integer = 21
    Private Const iTamVeiculoNroCaixaCambio As Integer = 21
    Private Const iTamNomePessoa As Integer = 66
    Private Const iTamCampoObservacao As Integer = 50
    Private Const iTamVeiculoAnoFabricacao As Integer = 4
    Private Const iTamVeiculoAnoModelo As Integer = 4
    Private Const iTamVeiculoCilindradas As Integer = 4
    Private Const iTamVeiculoPotencia As Integer = 3
    Private Const iTamVeiculoMarca As Integer = 24
    Private Const iTamNroEixos As Integer = 2
    Private Const iTamVeiculoLotacao As Integer = 3
    Private Const iTamVeiculoNroCRV As Integer = 12
    Private Const iTamVeiculoNroProcesso As Integer = 11
    Private Const iTamVeiculoRTB As Integer = 11

#End Region

#Region "Variáveis Internas"

    ''' <summary>
    ''' Receives the KeyValue of the last key seen by TextBox1's PreviewKeyDown; the masked box does
    ''' not feed it.
    ''' </summary>
    Private miKey As Integer
    ''' <summary>
    ''' Re-entry guard for the inner TextChanged handler: while it is True, a TextChanged raised by
    ''' that handler's own rewrite of the text is ignored.
    ''' </summary>
    Protected mbTextChangedEvent As Boolean = False
    ''' <summary>
    ''' True between a filtered KeyPress and the TextChanged it causes, so a typed character is not
    ''' filtered a second time; every TextChanged resets it to False.
    ''' </summary>
    Private mbDigitando As Boolean = False
    ''' <summary>
    ''' Size limits passed to the validator only on the keypress path; the whole-text and paste
    ''' paths do not send them.
    ''' </summary>
    Protected miVlrMaxTamanho As Short = 0
    Protected miVlrMaxDecimais As Short = 0

#End Region

    ''' <summary>
    ''' Raised only from the inner boxes' TextChanged handler, after the text has been filtered and
    ''' stored in m_text, with this control as sender.
    ''' </summary>
    Public Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property ComMascara() As Boolean
        Get
            Return Me.m_comMascara
        End Get
        Set(ByVal value As Boolean)
            ' The flag is stored before the visibility switch, so the Mask assignment in the False
            ' branch sees False and clears the stored mask. Exactly one of the two boxes stays
            ' visible.
            Me.m_comMascara = value
            If value Then
                Me.MaskedTextBox1.Visible = True
                Me.TextBox1.Visible = False
            Else
                Me.MaskedTextBox1.Visible = False
                Me.TextBox1.Visible = True
                Me.Mask = ""
            End If
        End Set
    End Property
    Private m_comMascara As Boolean

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property Multiline() As Boolean
        Get
            Return Me.m_multiline
        End Get
        Set(ByVal value As Boolean)
            ' With a mask the setting is forced to False, so ComMascara has to be set first.
            ' Otherwise TextBox1 follows the value and the height is adjusted.
            If Me.ComMascara Then
                Me.m_multiline = False
            Else
                Me.m_multiline = value

                Me.TextBox1.Multiline = value

                ' Multiline keeps the current height only when it is above 20 px; in every other
                ' case both the box and the control are clamped to 20 px.
                If (value And Me.Height > 20) Then
                    Me.TextBox1.Height = Me.Height
                Else
                    Me.TextBox1.Height = 20
                    Me.Height = 20
                End If
            End If
        End Set
    End Property
    Private m_multiline As Boolean

    Public Property LabelText() As String
        Get
            Return Me.m_labelText
        End Get
        Set(ByVal value As String)
            ' The label is measured by LeftControl only when LeftControl is set, so a later change
            ' of caption does not move the boxes.
            Me.Label1.Text = value

            Me.m_labelText = value
        End Set
    End Property
    Private m_labelText As String

    Public Property LeftControl() As Integer
        Get
            Return Me.m_leftControl
        End Get
        Set(ByVal value As Integer)
            ' The boxes never start over the caption. For a label 62 px wide, a request of 50
            ' becomes 67, while a request of 70 is kept.
            If TextRenderer.MeasureText(Me.Label1.Text, Me.Label1.Font).Width > value Then
                value = TextRenderer.MeasureText(Me.Label1.Text, Me.Label1.Font).Width + 5
            End If
            Me.MaskedTextBox1.Location = New System.Drawing.Point(value, Me.MaskedTextBox1.Location.Y)
            Me.TextBox1.Location = New System.Drawing.Point(value, Me.TextBox1.Location.Y)
            Me.m_leftControl = value
            ' m_leftControl is updated before Width changes, so the Resize this triggers computes
            ' Width - LeftControl back to the current TextBox1 width.
            Me.Width = Me.TextBox1.Width + Me.m_leftControl

        End Set
    End Property
    Private m_leftControl As Integer

    ''' <summary>
    ''' Overloads hides the base Enabled by name, so only the two inner boxes are switched and the
    ''' label stays enabled. A call made through a plain Control reference reaches the base property
    ''' instead.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Return Me.m_enabled
        End Get
        Set(ByVal value As Boolean)
            Me.MaskedTextBox1.Enabled = value
            Me.TextBox1.Enabled = value
            Me.m_enabled = value
        End Set
    End Property
    Private m_enabled As Boolean = True

    ''' <summary>
    ''' Designer-visible alias that delegates everything to ReadOnly_.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return Me.ReadOnly_
        End Get
        Set(ByVal value As Boolean)
            Me.ReadOnly_ = value
        End Set
    End Property

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property ReadOnly_() As Boolean
        Get
            Return Me.m_readOnly
        End Get
        Set(ByVal value As Boolean)
            Me.MaskedTextBox1.ReadOnly = value
            Me.TextBox1.ReadOnly = value
            Me.m_readOnly = value

            ' In read-only mode both boxes get the ActiveCaption text colour. The border, offset
            ' and background then depend on NoBorderReadOnly.
            If Me.m_readOnly Then
                Me.MaskedTextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
                Me.TextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption

                ' Without a border, both boxes move down 3 px and take a background that blends
                ' with the parent, so the value looks like plain text.
                If Me.mbNoBorderReadOnly Then
                    Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
                    Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
                    Me.TextBox1.Top = 3
                    Me.MaskedTextBox1.Top = 3

                    If Me.Parent IsNot Nothing Then
                        ' Colours are compared by name, and a transparent parent is replaced with
                        ' the window colour. The parent colour is read only at this moment, so
                        ' later changes to it are not followed.
                        If Me.Parent.BackColor.Name = System.Drawing.Color.Transparent.Name Then
                            Me.MaskedTextBox1.BackColor = System.Drawing.SystemColors.Window
                            Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
                        Else
                            Me.MaskedTextBox1.BackColor = Me.Parent.BackColor
                            Me.TextBox1.BackColor = Me.Parent.BackColor
                        End If
                    Else
                        ' With no parent yet, for example before the control is added to a form,
                        ' the control colour is used.
                        Me.MaskedTextBox1.BackColor = System.Drawing.SystemColors.Control
                        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
                    End If

                Else
                    Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Me.TextBox1.Top = 0
                    Me.MaskedTextBox1.Top = 0

                    Me.MaskedTextBox1.BackColor = System.Drawing.SystemColors.Control
                    Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
                End If
            Else
                ' Back to editable, the window colours, Fixed3D border and top 0 are restored,
                ' which also undoes any Borda value set earlier.
                Me.MaskedTextBox1.BackColor = System.Drawing.SystemColors.Window
                Me.MaskedTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
                Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D

                Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
                Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
                Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D

                Me.TextBox1.Top = 0
                Me.MaskedTextBox1.Top = 0

            End If

        End Set
    End Property
    Private m_readOnly As Boolean

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property ScrollBars() As System.Windows.Forms.ScrollBars
        Get
            Return Me.m_scrollBars
        End Get
        Set(ByVal value As System.Windows.Forms.ScrollBars)
            ' A masked field has no scroll bars: the value is stored as None and TextBox1 is left
            ' alone.
            If Me.ComMascara Then
                Me.m_scrollBars = System.Windows.Forms.ScrollBars.None
            Else
                Me.TextBox1.ScrollBars = value
                Me.m_scrollBars = value
            End If
        End Set
    End Property
    Private m_scrollBars As System.Windows.Forms.ScrollBars

    <EditorBrowsable(EditorBrowsableState.Never), _
     Browsable(False)> _
    Public Property Mask() As String
        Get
            Return Me.m_mask
        End Get
        Set(ByVal value As String)
            ' Accepted only in masked mode; otherwise the stored mask is emptied and the masked
            ' box keeps whatever mask it had.
            If Me.ComMascara Then
                Me.MaskedTextBox1.Mask = value
                Me.m_mask = value
            Else
                Me.m_mask = String.Empty
            End If
        End Set
    End Property
    Private m_mask As String

    <EditorBrowsable(EditorBrowsableState.Never), _
     Browsable(False)> _
    Public Property AutoCompleteMask() As Boolean
        Get
            Return Me.m_autoCompleteMask
        End Get
        Set(ByVal value As Boolean)
            ' Overwrite mode lets typed characters replace the mask positions. The same flag also
            ' switches on the separator jump in the KeyPress handler.
            Me.m_autoCompleteMask = value
            If value Then
                Me.MaskedTextBox1.InsertKeyMode = InsertKeyMode.Overwrite
            Else
                Me.MaskedTextBox1.InsertKeyMode = InsertKeyMode.Default
            End If
        End Set
    End Property
    Private m_autoCompleteMask As Boolean

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property Borda() As System.Windows.Forms.BorderStyle
        Get
            Return Me.m_Borda
        End Get
        Set(ByVal value As System.Windows.Forms.BorderStyle)
            ' Applies to both boxes at once. A later ReadOnly_ or NoBorderReadOnly assignment
            ' overwrites this style.
            Me.TextBox1.BorderStyle = value
            Me.MaskedTextBox1.BorderStyle = value
            Me.m_Borda = value
        End Set
    End Property
    Private m_Borda As System.Windows.Forms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D

#Region "Novas propriedades"

    ''' <summary>
    ''' The boxes fill the width to the right of the caption. Height stays at 20 px unless the field
    ''' is multiline and taller.
    ''' </summary>
    Private Sub prTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            Me.TextBox1.Width = Me.Width - Me.LeftControl
            Me.MaskedTextBox1.Width = Me.Width - Me.LeftControl
            ' Setting Height to 20 here raises Resize once more, and the nested call finds the
            ' height already at 20.
            If (Me.m_multiline And Me.Height > 20) Then
                Me.TextBox1.Height = Me.Height
            Else
                Me.TextBox1.Height = 20
                Me.Height = 20
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible), Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            ' A null stored value is turned into an empty string, so callers always get a string.
            If m_text Is Nothing Then
                m_text = ""
            End If
            ' In masked mode, the stored text is passed through TiraMascara with the characters
            ' ".,/-" and trimmed. TextMask returns the stored value unchanged.
            If Me.ComMascara And m_text <> "" Then
                Return TiraMascara(m_text, False, ".,/-").Trim
            End If
            Return m_text
        End Get
        Set(ByVal value As String)
            ' In design mode the guard is raised beforehand, so the inner TextChanged takes its
            ' re-entry branch: nothing is filtered, m_text is not written there and no event is
            ' raised. The flag then stays set for later changes.
            If CFunGen.DesignMode Then
                Me.mbTextChangedEvent = True
            End If
            ' Clearing this flag makes the inner TextChanged treat the assignment as a non-typed
            ' change and filter the whole text.
            Me.mbDigitando = False
            ' The value is written to the visible box, which raises its TextChanged synchronously.
            ' The value is then read back, so m_text holds what survived filtering rather than
            ' what the caller passed.
            If Me.ComMascara Then
                Me.MaskedTextBox1.Text = value
                Me.MaskedTextBox1.Refresh()
                value = Me.MaskedTextBox1.Text
            Else
                Me.TextBox1.Text = value
                Me.TextBox1.Refresh()
                value = Me.TextBox1.Text
            End If


            Me.m_text = value

            Me.Refresh()

        End Set

    End Property
    Protected m_text As String = ""

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public ReadOnly Property TextMask() As String
        Get
            ' Gives the stored value as read from the masked box, before TiraMascara; outside
            ' masked mode it throws.
            If Me.ComMascara Then
                Return Me.m_text
            Else
                Throw (New Exception("Propriedade Textmask só pode ser acessada quando a propriedade ComMarcara for TRUE"))
            End If
        End Get

    End Property

    Public Property MaxLength() As Integer
        Get
            Return Me.m_maxLength
        End Get
        Set(ByVal value As Integer)
            ' Only TextBox1 is limited; the masked box's length comes from its mask. The Tipo
            ' setter writes TextBox1.MaxLength directly, so this getter does not reflect lengths
            ' set by Tipo.
            Me.TextBox1.MaxLength = value
            Me.m_maxLength = value
        End Set
    End Property
    Private m_maxLength As Integer

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Property MaxLenght() As Integer
        Get
            ' Alternate spelling that forwards both ways to MaxLength.
            Return Me.MaxLength
        End Get
        Set(ByVal value As Integer)
            Me.MaxLength = value
        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Property AceitaAcentos() As Boolean
        Get
            Return Me.m_aceitaAcento
        End Get
        Set(ByVal value As Boolean)
            ' Passed to ValidaCaractere on the keypress, whole-text and paste paths.
            Me.m_aceitaAcento = value
        End Set
    End Property
    Private m_aceitaAcento As Boolean = True

    Private Sub TextBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TextBox1.PreviewKeyDown
        'Utiliza na captação do Numero da Tecla presionada para QUALQUER caractere
        'Não processa Ctrl. Shift. e Alt.
        miKey = e.KeyValue

    End Sub

    Private Sub MaskedTextBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MaskedTextBox1.MouseDown
        ' Under Mono a click on the masked box after a modal window has closed (a refusal of the
        ' form's OK) leaves the keyboard focus nowhere, so no key could correct it; the box takes it.
        If Not MaskedTextBox1.Focused Then MaskedTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Shared by both boxes. The shortcuts are routed through the menu handlers so that they follow
    ''' the same rules as the context menu.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, MaskedTextBox1.KeyDown
        Try
            If e.Control Or e.Shift Then
                If e.KeyData = (Keys.Control Or Keys.Z) Then
                    'UNDO (ctrl+Z)
                    Me.mnuDesfazer_Click(sender, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = (Keys.Control Or Keys.X) Then
                    Me.mnuRecortar_Click(sender, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = (Keys.Control Or Keys.C) Then
                    Me.mnuCopiar_Click(sender, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = (Keys.Control Or Keys.V) Or e.KeyData = (Keys.Shift Or Keys.Insert) Then
                    ' Ctrl+V and Shift+Insert go through the filtered paste. SuppressKeyPress
                    ' stops the box from also doing its own unfiltered paste.
                    Me.mnuColar_Click(sender, e)
                    e.SuppressKeyPress = True
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, MaskedTextBox1.KeyPress
        'Tratar teclas de edição e indesejáveis conforme o tipo do campo

        Try

            ' Separator jump: typing a literal of the mask, such as "/", pads the digits typed
            ' since the previous separator with zeros and moves the cursor past that literal.
            If Me.m_autoCompleteMask Then
                Dim sMask As String
                Dim iRetorno As Integer
                ' Every occurrence of the mask's first character becomes "!", so a typed character
                ' that equals that placeholder (for example "0" in "00/00") does not count as a
                ' separator.
                sMask = Me.MaskedTextBox1.Mask.Replace(Me.MaskedTextBox1.Mask.Substring(0, 1), "!")
                If sMask.Substring(Me.MaskedTextBox1.SelectionStart).Contains(e.KeyChar) Then
                    Dim iPos As Integer
                    Dim iPosAnt As Integer
                    Dim iPosEntrada As Integer
                    Dim iQtdChar As Integer
                    Dim sTexto As String

                    iPosEntrada = Me.MaskedTextBox1.SelectionStart
                    iPosAnt = 0
                    ' iPos is the first position of the typed character at or after the cursor.
                    iPos = sMask.IndexOf(e.KeyChar, iPosEntrada)

                    'Analisar o número de posições anteriores que o cursor ficará em relação ao atual
                    'Retornar um Space sempre que for um caractere
                    For iRetorno = iPosEntrada To 0 Step -1
                        ' Walks left from the cursor over digits and blanks. iPosAnt ends just
                        ' after the nearest other character, or stays 0 when there is none.
                        If Not IsNumeric(Me.MaskedTextBox1.Text.Substring(iRetorno, 1)) And Not Me.MaskedTextBox1.Text.Substring(iRetorno, 1).Equals(Space(1)) Then
                            iPosAnt = iRetorno + 1
                            Exit For
                        End If
                    Next

                    ' For mask "00/00/0000", text "5 /  /    " and cursor 1, typing "/" gives iPos
                    ' 2 and iPosAnt 0, so iQtdChar is 2. "5" is padded to "05", the text becomes
                    ' "05/  /    " and the cursor moves to 3.
                    iQtdChar = iPos - iPosAnt
                    'Número de Caracteres a ser preenchidos será igual ao número de Spaces retornados
                    If iQtdChar > 0 Then
                        ' This assignment raises TextChanged before mbDigitando is set below, so
                        ' the padded text is filtered as a whole there.
                        sTexto = Me.MaskedTextBox1.Text.Substring(iPosAnt, iPosEntrada - iPosAnt)
                        sTexto = sTexto.Trim.PadLeft(iPos - iPosAnt, "0"c)
                        Me.MaskedTextBox1.Text = Me.MaskedTextBox1.Text.Substring(0, iPosAnt) + sTexto + Me.MaskedTextBox1.Text.Substring(iPos)
                    End If
                    ' The cursor moves past the separator even when no padding was needed.
                    Me.MaskedTextBox1.SelectionStart = iPos + 1
                End If

            End If

            'Realizar o tratamento dos caracteres indesejáveis
            If Not e.KeyChar = ChrW(8) And Not e.KeyChar = "."c Then
                ' Backspace and "." skip validation and reach the box unchanged. Every other key
                ' is described to the validator together with the current text and cursor
                ' position.
                Dim oTipo As CFunGen.enTipo
                oTipo = Me.meTipo
                Dim oValida As New ValidaCaractereED
                oValida.Caracter = e.KeyChar.ToString
                oValida.Texto = IIf(Me.ComMascara, Me.MaskedTextBox1.Text, Me.TextBox1.Text)
                oValida.SomenteMaiusculas = Me.mbMaiusculas
                oValida.AceitaAcentos = Me.m_aceitaAcento
                oValida.UsarAceitosNaoAceitos = Me.mbUsarAceitosNaoAceitos
                oValida.TabelaNaoAceitos = Me.msTabelaNaoAceitos
                oValida.TabelaAceitos = Me.msTabelaAceitos
                oValida.ComMascara = Me.m_comMascara
                oValida.VlrMaxTamanho = Me.miVlrMaxTamanho
                oValida.VlrMaxDecimais = Me.miVlrMaxDecimais
                ' sender is an Object, so SelectionStart is late-bound; this works for both
                ' TextBox1 and MaskedTextBox1.
                oValida.PosicaoCursor = sender.SelectionStart
                oValida.Tipo = oTipo
                ' The character returned by the validator replaces the typed one, so the box
                ' inserts that result instead of the key pressed.
                e.KeyChar = ValidaCaractere(oValida)
            End If
            ' Marks the coming TextChanged as typing, so it keeps the result without filtering the
            ' whole text again.
            Me.mbDigitando = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, MaskedTextBox1.TextChanged
        'Esta rotina tem problema, pois não permite responder a outros eventos do campo quando é acionado o Set Text interno
        'somente a alteração sendo realizada pelo próprio controle

        'Enquanto estiver aqui dentro não permitir TextChangedChamadas.
        Dim bReprocessar As Boolean = False
        ' The cursor is captured before any rewrite, so it can be restored after characters are
        ' removed.
        Dim iSelectionStart As Integer = sender.SelectionStart
        Try
            ' This branch is reached when the change comes from this handler's own sender.Text
            ' assignment, or when the guard is already set, as in design mode.
            If Me.mbTextChangedEvent Then
                bReprocessar = True
            Else
                Me.mbTextChangedEvent = True

                ' Only non-typed changes, such as assignments, pastes and autocomplete padding,
                ' are rebuilt here one character at a time.
                If Not Me.mbDigitando Then
                    'processar o texto somente quando a alteração não tiver sido por digitação
                    'Processar o texto todo com a mesma regra da digitação
                    'Validar todo o campo, funcionaria como um CTRL+C então
                    'Limpar as posições proibidas e formatar de acordo com a regra

                    'Rotina de processar o texto
                    'Pegar Caractere a Caractere
                    'Filtrar somente os caracteres válidos
                    Dim sRetorno As String = ""
                    Dim oTipo As CFunGen.enTipo
                    oTipo = Me.meTipo
                    For Each c As String In sender.Text
                        'Fazer o tratamento de caracteres proibidos conforme a regra do controle
                        'Apenas podemos capturar último caractere da String, 
                        'Como saber qual dos caracteres repetido foi digitado 
                        c = ValidaCaractere(c, sRetorno, Me.mbMaiusculas, Me.m_aceitaAcento, Me.mbUsarAceitosNaoAceitos, Me.msTabelaNaoAceitos, Me.msTabelaAceitos, Me.m_comMascara, oTipo)
                        ' Each call receives the characters accepted so far (sRetorno) as context.
                        ' An empty result means that character is dropped.
                        If c = "" Then
                            ' The cursor moves back one for each dropped character, wherever it
                            ' sat: a cursor at 5 with two characters dropped returns to 3, and it
                            ' never goes below 0.
                            iSelectionStart -= 1
                        End If
                        sRetorno = sRetorno + c
                    Next

                    ' Writing back raises this handler again, and the guard makes that nested call
                    ' do nothing beyond resetting mbDigitando.
                    sender.Text = sRetorno
                    sender.SelectionStart = Math.Max(0, iSelectionStart)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)


        Finally
            If Not bReprocessar Then
                ' Only the outer call stores the box text and raises the public event, so each
                ' change is reported once. The guard is lowered first, so a subscriber that sets
                ' Text is filtered normally.
                Me.m_text = sender.Text
                Me.mbTextChangedEvent = False
                RaiseEvent TextChanged(Me, e)
                ' Cleared again after the event, so a guard left set during the event, for
                ' instance by the design-mode branch of the Text setter, does not block the next
                ' change.
                Me.mbTextChangedEvent = False
            End If
            ' Always cleared, so a KeyPress affects only the TextChanged that immediately follows
            ' it.
            Me.mbDigitando = False

        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        'Desfazer
        'Tem algo no Controle de Desfazer
        'Recortar
        'Tem que ter algo selecionado
        'Copiar
        'Tem que ter algo selecionado
        'Colar
        'Tem algo no Clipboard
        'Excluir
        'Tem algo selecionado
        'Selecionar Tudo
        'Tem algo no controle TExtBox/MaskTextBox

        Try

            If Me.ComMascara Then
                ' Editing entries are disabled when the field is read-only. Each entry checks the
                ' visible box, and Paste checks that the clipboard holds text.
                Me.mnuDesfazer.Enabled = Me.MaskedTextBox1.CanUndo And Not Me.m_readOnly
                Me.mnuRecortar.Enabled = (Me.MaskedTextBox1.SelectedText <> "") And Not Me.m_readOnly
                ' Copy does not change the field, so it stays available while read-only.
                Me.mnuCopiar.Enabled = (Me.MaskedTextBox1.SelectedText <> "")
                Me.mnuColar.Enabled = (Clipboard.GetText.Length > 0) And Not Me.m_readOnly
                Me.mnuExcluir.Enabled = (Me.MaskedTextBox1.SelectedText <> "") And Not Me.m_readOnly
                ' Uses the Text property, which in masked mode is the text after TiraMascara and
                ' trimming, so a mask with only literals left gives "" and disables Select All.
                Me.mnuSelecionarTudo.Enabled = (Me.Text <> "")
            Else
                Me.mnuDesfazer.Enabled = Me.TextBox1.CanUndo And Not Me.m_readOnly
                Me.mnuRecortar.Enabled = (Me.TextBox1.SelectedText <> "") And Not Me.m_readOnly
                Me.mnuCopiar.Enabled = (Me.TextBox1.SelectedText <> "")
                Me.mnuColar.Enabled = (Clipboard.GetText.Length > 0) And Not Me.m_readOnly
                Me.mnuExcluir.Enabled = (Me.TextBox1.SelectedText <> "") And Not Me.m_readOnly
                Me.mnuSelecionarTudo.Enabled = (Me.Text <> "")
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuDesfazer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDesfazer.Click
        'Sem Desfazer para que serve o teclado ?
        Try
            If Me.ComMascara Then
                ' Sends a fixed message code to the handle of the visible box through
                ' Module1.SendMessage; each menu handler below uses its own code.
                Module1.SendMessage(Me.MaskedTextBox1.Handle, &H304, IntPtr.Zero, "")
            Else
                Module1.SendMessage(Me.TextBox1.Handle, &H304, IntPtr.Zero, "")
            End If
        Catch ex As Exception
            TrataErro(ex)

        End Try
    End Sub

    Private Sub mnuRecortar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRecortar.Click
        Try
            If Me.ComMascara Then
                ' Same routing as undo: the handle of the visible box receives this entry's
                ' message code.
                Module1.SendMessage(Me.MaskedTextBox1.Handle, &H300, IntPtr.Zero, "")
            Else
                Module1.SendMessage(Me.TextBox1.Handle, &H300, IntPtr.Zero, "")
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuCopiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCopiar.Click
        Try
            If Me.ComMascara Then
                Module1.SendMessage(Me.MaskedTextBox1.Handle, &H301, IntPtr.Zero, "")
            Else
                Module1.SendMessage(Me.TextBox1.Handle, &H301, IntPtr.Zero, "")
            End If
        Catch ex As Exception
            TrataErro(ex)

        End Try
    End Sub

    Private Sub mnuColar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuColar.Click
        'Pegar conteudo do Clipboard validar conforme validação do campo (Validar Clipboard)
        'Limpar Clipboard e por conteudo validado (Funcionar como Ctrl. Shift e Ins)
        'Colar
        'Limpar Clipboard e colocar com o conteúdo original (igual o usuário fez com ctrl.c ou ctrl.x)

        Dim sValoresClipBoard As String
        Dim sTextoPosValidacao As String = ""
        Dim sCaracter As String
        Dim oTipo As CFunGen.enTipo

        Try
            'Pegar o valor corrente do Clipboard. Para poder recuperar posteriormente
            sValoresClipBoard = Clipboard.GetText
            ' The type is converted to CFunGen.enTipo, and each clipboard character is validated
            ' with the whole original clipboard string as context, unlike the TextChanged path,
            ' which passes the accumulated output.
            oTipo = Me.meTipo
            'Caractere a Caractere
            For Each sCaracter In sValoresClipBoard
                'procurar algum caractere inválido na String do Clipboard
                'caso encontre sai da macro
                'e chama a mensagem de ERRO que foi tentado colar um no campo caractere inválido para o campo
                sTextoPosValidacao = sTextoPosValidacao + ValidaCaractere(sCaracter, sValoresClipBoard, Me.mbMaiusculas, Me.m_aceitaAcento, Me.mbUsarAceitosNaoAceitos, Me.msTabelaNaoAceitos, Me.msTabelaAceitos, Me.m_comMascara, oTipo)
            Next

            'Se todo o conteudo copiado estiver válido vai continuar
            If Not sTextoPosValidacao = "" Then
                'Limpar o Clipboard e por o texto validado
                Clipboard.Clear()
                ' The clipboard is replaced with the filtered text only for the duration of the
                ' paste message. If the filter drops each "-", pasting "A-B-C" inserts "ABC". When
                ' nothing survives, nothing is pasted and the clipboard is left alone.
                Clipboard.SetText(sTextoPosValidacao)
                'Rodar o ctrl+V com o texto Validado
                If Me.ComMascara Then
                    ' The box receives the paste through its handle. The resulting TextChanged
                    ' sees mbDigitando as False, so the whole field is filtered again.
                    Module1.SendMessage(Me.MaskedTextBox1.Handle, &H302, IntPtr.Zero, "")
                Else
                    Module1.SendMessage(Me.TextBox1.Handle, &H302, IntPtr.Zero, "")
                End If
                'Limpar o Clipboard e por o original para o usuário
                Clipboard.Clear()
                ' The original clipboard content is put back, so the user still holds what was
                ' copied.
                Clipboard.SetText(sValoresClipBoard)
            End If


        Catch ex As Exception
            TrataErro(ex)

        End Try
    End Sub


    Private Sub mnuExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExcluir.Click
        Try
            If Me.ComMascara Then
                ' Delete goes to the visible box like the other editing entries.
                Module1.SendMessage(Me.MaskedTextBox1.Handle, &H303, IntPtr.Zero, "")
            Else
                Module1.SendMessage(Me.TextBox1.Handle, &H303, IntPtr.Zero, "")
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuSelecionarTudo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSelecionarTudo.Click
        Try
            If Me.ComMascara Then
                ' Acts on the visible box only.
                Me.MaskedTextBox1.SelectAll()
            Else
                Me.TextBox1.SelectAll()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property UsarAceitosNaoAceitos() As Boolean
        Get
            Return Me.mbUsarAceitosNaoAceitos
        End Get
        Set(ByVal value As Boolean)
            ' Passed to ValidaCaractere with both tables on every filtering path.
            Me.mbUsarAceitosNaoAceitos = value
        End Set
    End Property
    Private mbUsarAceitosNaoAceitos As Boolean = False

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Property TabelaAceitos() As String
        Get
            Return Me.msTabelaAceitos
        End Get
        Set(ByVal value As String)
            ' Character table passed to the validator together with UsarAceitosNaoAceitos; it is
            ' stored here without checks.
            Me.msTabelaAceitos = value
        End Set
    End Property
    Private msTabelaAceitos As String = ""

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Property TabelaNaoAceitos As String
        Get
            Return Me.msTabelaNaoAceitos
        End Get
        Set(ByVal value As String)
            Me.msTabelaNaoAceitos = value
        End Set
    End Property
    Private msTabelaNaoAceitos As String = ""

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Property SomenteMaiusculas() As Boolean
        Get
            Return Me.mbMaiusculas
        End Get
        Set(ByVal value As Boolean)
            ' Passed to the validator on every path, including the whole-text refilter that
            ' follows a Text assignment.
            Me.mbMaiusculas = value
        End Set
    End Property
    Private mbMaiusculas As Boolean = False

    <Browsable(False), _
     EditorBrowsable(EditorBrowsableState.Never)> _
    Public Property Tipo() As enTipo
        Get
            Return Me.meTipo
        End Get
        Set(ByVal value As enTipo)
            ' The basic types only store the value and affect validation. The fixed-value types
            ' also set caption, TextBox1 length and size, and leave earlier settings in place when
            ' changed again.
            Me.meTipo = value

            Select Case Me.meTipo

                Case enTipo.VeiculoNroRENAVAM
                    Me.TextBox1.MaxLength = iTamVeiculoNroRENAVAM
                    Me.Label1.Text = "RENAVAM:"
                    ' A caption wider than 70 px pushes LeftControl further, and the size is read
                    ' afterwards. For RENAVAM with a caption that fits, the width is 80 + 70 = 150
                    ' and the Resize this causes gives the box 80 px.
                    Me.LeftControl = 70
                    Me.Size = New Point(80 + Me.LeftControl, 20)

                Case enTipo.VeiculoNroMotor
                    Me.TextBox1.MaxLength = iTamVeiculoNroMotor
                    Me.Label1.Text = "Nº do Motor:"
                    Me.LeftControl = 70
                    Me.Size = New Point(170 + Me.LeftControl, 20)

                Case enTipo.VeiculoNroCaixaCambio
                    Me.TextBox1.MaxLength = iTamVeiculoNroCaixaCambio
                    Me.Label1.Text = "Cx. Câmbio:"
                    Me.LeftControl = 70
                    Me.Size = New Point(170 + Me.LeftControl, 20)

                Case enTipo.VeiculoAnoFabricacao
                    Me.TextBox1.MaxLength = iTamVeiculoAnoFabricacao
                    Me.Label1.Text = "Fabricação:"
                    Me.LeftControl = 70
                    Me.Size = New Point(50 + Me.LeftControl, 20)

                Case enTipo.VeiculoAnoModelo
                    Me.TextBox1.MaxLength = iTamVeiculoAnoModelo
                    Me.Label1.Text = "Modelo:"
                    Me.LeftControl = 70
                    Me.Size = New Point(50 + Me.LeftControl, 20)

                Case enTipo.VeiculoCilindradas
                    Me.TextBox1.MaxLength = iTamVeiculoCilindradas
                    Me.Label1.Text = "Cilindradas:"
                    Me.LeftControl = 70
                    Me.Size = New Point(50 + Me.LeftControl, 20)

                Case enTipo.VeiculoPotencia
                    Me.TextBox1.MaxLength = iTamVeiculoPotencia
                    Me.Label1.Text = "Potência:"
                    Me.LeftControl = 70
                    Me.Size = New Point(40 + Me.LeftControl, 20)

                Case enTipo.VeiculoMarca
                    Me.TextBox1.MaxLength = iTamVeiculoMarca
                    Me.Label1.Text = "Marca:"
                    Me.LeftControl = 70
                    Me.Size = New Point(190 + Me.LeftControl, 20)

                Case enTipo.VeiculoNroEixos
                    Me.TextBox1.MaxLength = iTamNroEixos
                    Me.Label1.Text = "Nº Eixos:"
                    Me.LeftControl = 70
                    Me.Size = New Point(30 + Me.LeftControl, 20)

                Case enTipo.VeiculoLotacao
                    Me.TextBox1.MaxLength = iTamVeiculoLotacao
                    Me.Label1.Text = "Lotação:"
                    Me.LeftControl = 70
                    Me.Size = New Point(40 + Me.LeftControl, 20)

                Case enTipo.VeiculoNroCRV
                    Me.TextBox1.MaxLength = iTamVeiculoNroCRV
                    Me.Label1.Text = "Nº CRV:"
                    Me.LeftControl = 70
                    Me.Size = New Point(100 + Me.LeftControl, 20)

                Case enTipo.VeiculoNroProcesso
                    Me.TextBox1.MaxLength = iTamVeiculoNroProcesso
                    Me.Label1.Text = "Processo:"
                    Me.LeftControl = 70
                    Me.Size = New Point(100 + Me.LeftControl, 20)

                Case enTipo.VeiculoRTB
                    Me.TextBox1.MaxLength = iTamVeiculoRTB
                    Me.Label1.Text = "RTB:"
                    Me.LeftControl = 70
                    Me.Size = New Point(100 + Me.LeftControl, 20)
                    ' Only this type installs a suggestion list, holding one entry, on TextBox1;
                    ' switching to another type does not remove it.
                    Dim collection As AutoCompleteStringCollection = New AutoCompleteStringCollection
                    collection.Add("PROVISORIO")
                    Me.TextBox1.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    Me.TextBox1.AutoCompleteSource = AutoCompleteSource.CustomSource
                    Me.TextBox1.AutoCompleteCustomSource = collection


                Case enTipo.NomePessoa
                    Me.TextBox1.MaxLength = iTamNomePessoa
                    Me.Label1.Text = "Nome:"
                    Me.LeftControl = 70
                    Me.Size = New Point(550 + Me.LeftControl, 20)

                Case enTipo.CampoObservacao
                    Me.TextBox1.MaxLength = iTamCampoObservacao
                    Me.Label1.Text = "Observação:"
                    Me.LeftControl = 70
                    Me.Size = New Point(470 + Me.LeftControl, 20)

            End Select

        End Set
    End Property
    ''' <summary>
    ''' Defaults to the alphanumeric type, so the control starts with no preset caption, length or
    ''' size.
    ''' </summary>
    Private meTipo As enTipo = enTipo.Alfanumerico


#End Region

    Public Property NoBorderReadOnly() As Boolean
        Get
            Return Me.mbNoBorderReadOnly
        End Get
        Set(ByVal value As Boolean)
            ' Reapplies ReadOnly_ with the current value, so switching the border option takes
            ' effect at once on a field that is already read-only.
            Me.mbNoBorderReadOnly = value
            Me.ReadOnly_ = Me.m_readOnly
        End Set
    End Property
    Private mbNoBorderReadOnly As Boolean = False

    Public Property SelectionStart() As Integer
        Get
            ' The selection members always address TextBox1, even while the masked box is the one
            ' shown.
            Return TextBox1.SelectionStart
        End Get
        Set(ByVal value As Integer)
            TextBox1.SelectionStart = value
        End Set
    End Property

    Public Property SelectionLength() As Integer
        Get
            Return TextBox1.SelectionLength
        End Get
        Set(ByVal value As Integer)
            TextBox1.SelectionLength = value
        End Set
    End Property

    Public Property SelectedText() As String
        Get
            Return TextBox1.SelectedText
        End Get
        Set(ByVal value As String)
            TextBox1.SelectedText = value
        End Set
    End Property

    ''' <summary>
    ''' These Overloads members hide base members from the designer and IntelliSense. Their getters
    ''' have no Return, so they give the type's default value, and their setters discard the value.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AccessibleDescription() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AccessibleName() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AccessibleRole() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Through this type AllowDrop always reads False and setting it does nothing; through a
    ''' Control reference the base property is used.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AllowDrop() As Boolean
        Get

        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AutoScrollMargin() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AutoScrollMinSize() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property AutoValidate() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property BackgroundImage() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property BackgroundImageLayout() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Declared as String, this hides the base property; the border of the inner boxes is set
    ''' through Borda or the read-only settings.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property BorderStyle() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property CausesValidation() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property Cursor() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property Font() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Assigning ForeColor here has no effect; the inner boxes' text colour is set only by
    ''' ReadOnly_.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property ForeColor() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property ImeMode() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property RightToLeft() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Like the other hidden members, this returns Nothing and ignores assignments when reached
    ''' through this type.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), Browsable(False)> _
    Public Overloads Property UseWaitCursor() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property


End Class
