''' <summary>
''' A text box control built on prTextBase that mostly re-exposes base properties with designer
''' attributes and adds a numeric view of its text. TextValor turns the stored text (dot for
''' thousands, comma for decimals) into a Double and writes a Double back in the same comma form.
''' LimpaQuandoZero decides whether a zero value is shown as empty text, both when TextValor is set
''' and at the moment the option is turned on. The Resize handler keeps the inner TextBox1 and
''' MaskedTextBox1 filling the width to the right of LeftControl. A final region hides inherited
''' properties from the Properties window with empty accessors.
''' </summary>
Public Class prTextBox
    Inherits prTextBase

    ''' <summary>
    ''' Defaults to True, so assigning 0 through TextValor leaves the box empty instead of showing
    ''' "0".
    ''' </summary>
    Private mbLimpaQuandoZero As Boolean = True
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Each Overloads property here shadows the base member only to add EditorBrowsable and
    ''' Browsable(True), so it appears in the designer; get and set forward straight to MyBase, so
    ''' behaviour stays the base class's.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property AutoCompleteMask() As Boolean
        Get
            Return MyBase.AutoCompleteMask
        End Get
        Set(ByVal Value As Boolean)
            MyBase.AutoCompleteMask = Value
        End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property ComMascara() As Boolean
        Get
            Return MyBase.ComMascara
        End Get
        Set(ByVal Value As Boolean)
            MyBase.ComMascara = Value
        End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property Multiline() As Boolean
        Get
            Return MyBase.Multiline
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Multiline = Value
        End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property ScrollBars() As System.Windows.Forms.ScrollBars
        Get
            Return MyBase.ScrollBars
        End Get
        Set(ByVal value As System.Windows.Forms.ScrollBars)
            MyBase.ScrollBars = value
        End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property Mask As String
        Get
            Return MyBase.Mask
        End Get
        Set(ByVal Value As String)
            MyBase.Mask = Value
        End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property Borda() As System.Windows.Forms.BorderStyle
        Get
            Return MyBase.Borda
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            MyBase.Borda = Value
        End Set
    End Property

    Private Sub prTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Both inner boxes are resized whichever one is showing, e.g. Width 200 with LeftControl
        ' 30 gives each box 170.
        TextBox1.Width = Me.Width - LeftControl
        MaskedTextBox1.Width = Me.Width - LeftControl
    End Sub


    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Overloads ReadOnly Property TextMask() As String
        Get
            Return MyBase.TextMask
        End Get
    End Property

    ''' <summary>
    ''' Browsable(False) keeps TextValor out of the Properties window while code can still read and
    ''' write it.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Overloads Property TextValor() As Double
        Get
            Dim lsVlr As String


            ' Dots are stripped as thousands separators and the comma becomes a dot because Val
            ' only accepts '.' as the decimal point, whatever the culture: "1.234,56" becomes
            ' "1234,56", then "1234.56", then 1234.56.
            lsVlr = m_text.Replace(".", "")
            lsVlr = lsVlr.Replace(",", ".")
            ' Val gives 0 for empty or non-numeric text, so "" and "abc" both read as 0; any zero
            ' result, including a negative zero from "-0", is returned as plain 0.
            If Val(lsVlr) = 0 Then
                Return 0
            Else
                Return Val(lsVlr)
            End If

        End Get
        Set(ByVal Value As Double)
            ' At design time the assignment is dropped and the current text is kept.
            If CFunGen.DesignMode = True Then Exit Property ' não alterar as caracteristicas de mascara e Tipo no design time
            ' An empty text reads back through the getter as 0, so clearing on zero still
            ' round-trips the value.
            If Value = 0 And mbLimpaQuandoZero = True Then
                MyBase.Text = ""
            Else
                ' Written with ',' for decimals whatever the current culture, so it reads back
                ' through the getter, e.g. 2.5 to "2,5" to 2.5.
                MyBase.Text = Value.ToString(System.Globalization.CultureInfo.InvariantCulture).Replace(".", ",")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Turning the option off only affects later TextValor assignments and does not write "0" back
    ''' into a box that is already empty.
    ''' </summary>
    Public Property LimpaQuandoZero() As Boolean
        Get
            Return mbLimpaQuandoZero
        End Get
        Set(ByVal value As Boolean)
            mbLimpaQuandoZero = value
            If value = True Then
                ' Only the numeric types are cleared; a text-type box showing "0" keeps it.
                If Me.Tipo = enTipo.Numerico Or Me.Tipo = enTipo.NumericoComDecimais Then
                    If Me.TextValor = 0 Then
                        ' The base flag mbTextChangedEvent is set just before the text is cleared,
                        ' so the clearing goes through whatever handling that flag selects.
                        mbTextChangedEvent = True
                        Me.Text = ""
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stores straight into the base field with no range check, so zero or negative values are
    ''' accepted as given.
    ''' </summary>
    Public Property VlrMaxTamanho() As Short
        Get
            Return miVlrMaxTamanho
        End Get
        Set(ByVal Value As Short)
            miVlrMaxTamanho = Value
        End Set
    End Property
    Public Property VlrMaxDecimais() As Short
        Get
            Return miVlrMaxDecimais
        End Get
        Set(ByVal Value As Short)
            miVlrMaxDecimais = Value
        End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property UsarAceitosNaoAceitos() As Boolean
        Get
            Return MyBase.UsarAceitosNaoAceitos
        End Get
        Set(ByVal Value As Boolean)
            MyBase.UsarAceitosNaoAceitos = Value
        End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property TabelaAceitos() As String
        Get
            Return MyBase.TabelaAceitos
        End Get
        Set(ByVal Value As String)
            MyBase.TabelaAceitos = Value
        End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property TabelaNaoAceitos() As String
        Get
            Return MyBase.TabelaNaoAceitos
        End Get
        Set(ByVal Value As String)
            MyBase.TabelaNaoAceitos = Value
        End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property SomenteMaiusculas() As Boolean
        Get
            Return MyBase.SomenteMaiusculas
        End Get
        Set(ByVal Value As Boolean)
            MyBase.SomenteMaiusculas = Value
        End Set
    End Property

    ''' <summary>
    ''' The numeric types chosen here are the ones LimpaQuandoZero checks before clearing a zero.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
   Public Overloads Property Tipo() As prTextBase.enTipo
        Get
            Return MyBase.Tipo
        End Get
        Set(ByVal Value As prTextBase.enTipo)
            MyBase.Tipo = Value
        End Set
    End Property
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Browsable(True)> _
    Public Overloads Property AceitaAcentos() As Boolean
        Get
            Return MyBase.AceitaAcentos
        End Get
        Set(ByVal Value As Boolean)
            MyBase.AceitaAcentos = Value
        End Set
    End Property
#Region "Propiedades não utilizadas"

    ''' <summary>
    ''' Every property in this region hides an inherited member from the designer; getters return
    ''' the type's default (Nothing, or False for AllowDrop) and setters discard the value, when
    ''' called through a prTextBox reference.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AccessibleDescription() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AccessibleName() As String
        Get

        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AccessibleRole() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AllowDrop() As Boolean
        Get
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AutoScrollMargin() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AutoScrollMinSize() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property AutoValidate() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property BackgroundImage() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property BackgroundImageLayout() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    ''' <summary>
    ''' The border is controlled through Borda instead, which forwards to the base with a real
    ''' BorderStyle value.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property BorderStyle() As String
        Get
        End Get
        Set(ByVal Value As String)

        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property CausesValidation() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property Cursor() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property Font() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property ForeColor() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property ImeMode() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property RightToLeft() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Overloads Property UseWaitCursor() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
#End Region
End Class
