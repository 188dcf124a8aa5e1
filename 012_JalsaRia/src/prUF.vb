''' <summary>
''' A composite control pairing the label lblUF with the combo cmbUF, which lists the Brazilian
''' state codes headed by an empty entry. The MostrarUFsRENAINF and MostrarUfEstrangeira flags both
''' rebuild the list through gsubInicializaComboUF, adding "DN" and "RD" or "EX". Value and Text
''' read and write the combo, and combo selection and text changes surface as the Changed event
''' unless bChange is set. Resizing keeps the combo at the right edge and sets LeftControl to the
''' space left for the label.
''' </summary>
Public Class prUF
    Public Event Changed(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Drop-down height restored when read-only is turned off; read-only uses 1 instead, so the
    ''' list effectively cannot open.
    ''' </summary>
    Private Const mDropDownHeightDefault = 106
    Dim bBack As Boolean
    ''' <summary>
    ''' While True, combo SelectedIndexChanged and TextChanged do not raise Changed.
    ''' </summary>
    Dim bChange As Boolean = False
    Dim gsNaoUF As String
    Dim gbEstrangeira As Boolean = False
    Dim gbUFsRENAINF As Boolean = False
    Private miLeftControl As Integer = 30
    Private msLabelText As String = "UF:"
    Private mbReadOnly As Boolean = False

    Public Overrides Property MinimumSize() As System.Drawing.Size
        Get
            Return MyBase.MinimumSize
        End Get
        Set(ByVal Value As System.Drawing.Size)
            ' Minimum width is at least 80, and height is pinned to the combo's, so the control
            ' can never be taller or shorter than the combo.
            If Value.Width < 80 Then Value.Width = 80
            Value.Height = cmbUF.Size.Height
            MyBase.MinimumSize = Value
        End Set
    End Property
    Public Overrides Property MaximumSize() As System.Drawing.Size
        Get
            Return MyBase.MaximumSize
        End Get
        Set(ByVal Value As System.Drawing.Size)
            ' A width of 0 leaves the maximum width unlimited, while height stays pinned to the
            ' combo, e.g. (300, 50) is stored as (0, combo height).
            Value.Width = 0
            Value.Height = cmbUF.Size.Height
            MyBase.MaximumSize = Value
        End Set
    End Property
    Public Property LeftControl() As Integer
        Get
            Return miLeftControl
        End Get
        Set(ByVal Value As Integer)
            miLeftControl = Value
            lblUF.Visible = miLeftControl > 0
            ' Width becomes label space plus combo width, e.g. 30 + 50 = 80; the resulting Resize
            ' recomputes miLeftControl from the actual width, so a set MinimumSize width can
            ' override a smaller value.
            Me.Width = miLeftControl + cmbUF.Width
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return msLabelText
        End Get
        Set(ByVal Value As String)
            lblUF.Text = Value
            msLabelText = Value
        End Set
    End Property
    'Indica somente leitura para o controle
    Public Property [ReadOnly]() As Boolean
        Get
            ' ReadOnly and ReadOnly_ share mbReadOnly; setting either gives the same result.
            Return ReadOnly_
        End Get
        Set(ByVal Value As Boolean)
            ReadOnly_ = Value
        End Set
    End Property
    'Propriedade antiga <read_only> manter Browsable (false) Por causa MIF e compatibilidade com os controles antigos ( nao apagar outra vez)


    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.ComponentModel.Browsable(False)> _
    Public Property ReadOnly_() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal Value As Boolean)
            mbReadOnly = Value
            ' Read-only here only shrinks the drop-down and changes colours.
            If mbReadOnly Then
                cmbUF.DropDownHeight = 1
                cmbUF.BackColor = System.Drawing.SystemColors.ButtonFace
                cmbUF.ForeColor = System.Drawing.SystemColors.ActiveCaption
            Else
                cmbUF.DropDownHeight = mDropDownHeightDefault
                cmbUF.BackColor = System.Drawing.SystemColors.Window
                cmbUF.ForeColor = System.Drawing.SystemColors.WindowText
            End If

        End Set
    End Property
    Public Property MostrarUFsRENAINF() As Boolean
        Get
            Return gbUFsRENAINF
        End Get
        Set(ByVal Value As Boolean)
            gbUFsRENAINF = Value
            gsubInicializaComboUF(gbEstrangeira, gbUFsRENAINF)
        End Set
    End Property
    Public Property MostrarUfEstrangeira() As Boolean
        Get
            Return gbEstrangeira
        End Get
        Set(ByVal Value As Boolean)
            gbEstrangeira = Value
            gsubInicializaComboUF(gbEstrangeira, gbUFsRENAINF)
        End Set
    End Property

    Public ReadOnly Property ListaDeUF() As String
        Get
            ' Items are joined with no separator, and the empty first item adds nothing, so the
            ' default list gives "ACALAM..." in two-letter pairs.
            Dim lsU As String = ""
            Dim F As Integer


            For F = 0 To cmbUF.Items.Count - 1
                lsU &= cmbUF.Items(F)
            Next

            Return lsU
        End Get
    End Property

    Public Sub gsubInicializaComboUF(ByVal bEstrangeira As Boolean, ByVal bUFsRENAINF As Boolean)
        ' The shown text is captured before Items.Clear and assigned back after the rebuild, so
        ' the entry shown before is put back. bChange is not set here, so combo events fired
        ' during the rebuild reach Changed.
        Dim loTexto As Object = cmbUF.Text

        cmbUF.Items.Clear()
        ' The empty first entry lets the combo show no state; the Value setter selects it to
        ' clear.
        cmbUF.Items.Add("")
        cmbUF.Items.Add("AC")
        cmbUF.Items.Add("AL")
        cmbUF.Items.Add("AM")
        cmbUF.Items.Add("AP")
        cmbUF.Items.Add("BA")
        cmbUF.Items.Add("CE")
        cmbUF.Items.Add("DF")
        ' The optional codes are inserted in alphabetical place: "DN" after "DF", "RD" after "PR",
        ' and "EX" last.
        If bUFsRENAINF Then cmbUF.Items.Add("DN")
        cmbUF.Items.Add("ES")
        cmbUF.Items.Add("GO")
        cmbUF.Items.Add("MA")
        cmbUF.Items.Add("MG")
        cmbUF.Items.Add("MS")
        cmbUF.Items.Add("MT")
        cmbUF.Items.Add("PA")
        cmbUF.Items.Add("PB")
        cmbUF.Items.Add("PE")
        cmbUF.Items.Add("PI")
        cmbUF.Items.Add("PR")
        If bUFsRENAINF Then cmbUF.Items.Add("RD")
        cmbUF.Items.Add("RJ")
        cmbUF.Items.Add("RN")
        cmbUF.Items.Add("RO")
        cmbUF.Items.Add("RR")
        cmbUF.Items.Add("RS")
        cmbUF.Items.Add("SC")
        cmbUF.Items.Add("SE")
        cmbUF.Items.Add("SP")
        cmbUF.Items.Add("TO")
        If bEstrangeira Then cmbUF.Items.Add("EX")
        cmbUF.Text = loTexto

    End Sub
    Public Sub retirarUF(ByVal uf As String)
        ' A code not in the list leaves it unchanged; the next gsubInicializaComboUF call, from
        ' either flag setter, rebuilds the full list and brings removed codes back.
        cmbUF.Items.Remove(uf)
        cmbUF.Refresh()

    End Sub
    Public Property Value() As String
        Get
            ' Returns the selected item rather than the text, so text typed but not matching an
            ' item reads as Nothing.
            Return cmbUF.SelectedItem
        End Get
        Set(ByVal Value As String)
            ' Clearing and setting the text is done without raising Changed; the final selection
            ' runs with bChange off, so listeners see only that step (raised directly when the text
            ' already selected the item).
            bChange = True
            cmbUF.SelectedItem = ""
            ' Input is upper-cased, so "sp" selects "SP".
            Me.Text = UCase(Value)
            bChange = False
            If UCase(Value) <> "" AndAlso cmbUF.SelectedIndex >= 0 AndAlso CStr(cmbUF.SelectedItem) = UCase(Value) Then RaiseEvent Changed(Me, System.EventArgs.Empty)
            cmbUF.SelectedItem = UCase(Value)
        End Set

    End Property
    Public Overrides Property Text() As String
        Get
            Return cmbUF.Text
        End Get
        Set(ByVal Value As String)
            cmbUF.Text = Value

        End Set
    End Property

    Private Sub cmbUF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUF.KeyPress
        ' Typed letters are upper-cased so they match the upper-case codes in the list.
        e.KeyChar = Char.ToUpper(e.KeyChar)

    End Sub

    ''' <summary>
    ''' Both combo events route here, so one user selection can raise Changed once for each of the
    ''' two events.
    ''' </summary>
    Private Sub cmbUF_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbUF.SelectedIndexChanged, cmbUF.TextChanged
        If Not bChange Then RaiseEvent Changed(Me, e)

    End Sub


    Private Sub ExecutaResize()
        Try
            lblUF.Left = 0
            lblUF.Top = 3

            cmbUF.Top = 0

            ' The label space is whatever width the combo leaves. The field is written instead of
            ' LeftControl because the property would assign Width and raise Resize again.
            miLeftControl = Me.Width - cmbUF.Width


            cmbUF.Left = LeftControl
            Me.Height = cmbUF.Height

        Catch ex As Exception

            ' The exception is rethrown, but the only caller, prUF_Resize, catches and ignores it,
            ' so layout errors do not escape a resize.
            Throw ex

        End Try
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        cmbUF.Location = New Point(Me.Size.Width - cmbUF.Size.Width, 0)
        ' Starts with the plain list of state codes, with neither optional group.
        gsubInicializaComboUF(False, False)
    End Sub

    Private Sub prUF_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ExecutaResize()
        Catch
        End Try

    End Sub

End Class
