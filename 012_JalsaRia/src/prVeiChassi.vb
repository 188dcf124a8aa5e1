''' <summary>
''' Wraps an inner control, prChassi, and filters what the user types into it. LabelText,
''' LeftControl, ReadOnly and Text are passed through to that control. Keystrokes are checked by
''' BuscaCaracter, which tests each character with CaracterValido; only digits, uppercase letters
''' and, optionally, '*' get through. Change is raised when Text is set to a new value (except when
''' running under devenv) and whenever the inner SelectedIndexChanged fires. On each resize, the
''' inner control is fitted to the width, and the height is taken from the inner control.
''' </summary>
Public Class prVeiChassi

    ''' <summary>
    ''' Character categories for CaracterValido: n is digits, L is letters, LB is letters or blank,
    ''' NL is digits or letters, and NLB is digits, letters or blank.
    ''' </summary>
    Const n As Short = 0
    Const L As Short = 1
    Const LB As Short = 2
    Const NL As Short = 3
    Const NLB As Short = 4


    ''' <summary>
    ''' Only uppercase letters fall between KEY_A and KEY_Z, so lowercase codes 97 to 122 never
    ''' pass.
    ''' </summary>
    Const KEY_0 As Short = 48
    Const KEY_9 As Short = 57
    Const KEY_A As Short = 65
    Const KEY_Z As Short = 90
    Const KEY_Branco As Short = 32


    Const KEY_BackSpace As Short = 8

    ''' <summary>
    ''' When True, '*' is accepted whatever the category.
    ''' </summary>
    Private mbAceitaAsterisco As Boolean


    Public Event Change()

    Private mbChange As Boolean
    ''' <summary>
    ''' Holds the last value sent to the inner control so that setting the same value again does
    ''' nothing.
    ''' </summary>
    Private mbReadOnly As Boolean = False

    ''' <summary>
    ''' Returns True only when the process name, lowercased, is devenv; any exception gives False.
    ''' </summary>
    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Try
                If LCase(System.Diagnostics.Process.GetCurrentProcess().ProcessName) = "devenv" Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Public Property LabelText() As String
        Get
            Return prChassi.LabelText
        End Get
        Set(ByVal value As String)
            prChassi.LabelText = value
        End Set
    End Property

    Public Property LeftControl() As String
        Get
            Return prChassi.LeftControl
        End Get
        Set(ByVal value As String)
            prChassi.LeftControl = value
        End Set
    End Property

    ''' <summary>
    ''' Checks the trimmed text; for example "AB" is valid, while "A" and "A B" are not.
    ''' </summary>
    Public ReadOnly Property IsValid() As Boolean
        Get
            'VALIDA O TEXTO DO CONTROLE
            If Trim(prChassi.Text) = "" Or Len(Trim(prChassi.Text)) < 2 Or InStr(Trim(prChassi.Text), " ") > 0 Then
                'FALTA PREENCHIMENTO
                Return False
            Else
                'VALIDO
                Return True
            End If
        End Get
    End Property

    Public ReadOnly Property Artesanal() As Boolean
        Get
            ' The text is trimmed by the Text getter, so "XYZ9EZ " also ends in "9EZ" and gives
            ' True.
            If IsValid AndAlso Text.Length >= 3 AndAlso Text.Substring(Text.Length - 3) = "9EZ" Then Return True Else Return False
        End Get
    End Property

    ''' <summary>
    ''' Delegates to ReadOnly_ so both properties share the same check that skips unchanged values.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return [ReadOnly_]
        End Get
        Set(ByVal value As Boolean)
            [ReadOnly_] = value
        End Set
    End Property

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.ComponentModel.Browsable(False)> _
    Public Property [ReadOnly_]() As Boolean
        Get
            Return prChassi.ReadOnly_
        End Get
        Set(ByVal value As Boolean)

            If mbReadOnly = value Then Exit Property

            mbReadOnly = value

            prChassi.ReadOnly_ = mbReadOnly

        End Set
    End Property

    Public Property AceitaAsterisco() As Boolean
        Get
            Return mbAceitaAsterisco
        End Get
        Set(ByVal value As Boolean)
            mbAceitaAsterisco = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns trimmed text, but the setter compares the untrimmed inner text, so
    ''' setting "ABC " over "ABC" counts as a change.
    ''' </summary>
    Public Overrides Property Text() As String
        Get

            Return prChassi.Text.Trim

        End Get
        Set(ByVal Value As String)


            If Not (Value = prChassi.Text) Then

                mbChange = True

                prChassi.Text = Value

                ' Change is not raised while running inside devenv.
                If Not DesignMode Then

                    RaiseEvent Change()

                End If

                mbChange = False

            End If

        End Set
    End Property

    Private Sub prChassi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles prChassi.KeyPress
        '"""""""""""""""""""""""""""""""""""""""""""""""""
        '* soh deixa digitar caracter valido
        '"""""""""""""""""""""""""""""""""""""""""""""""""
        Try


            Dim KeyAscii As Short

            KeyAscii = Asc(e.KeyChar)

            ' Backspace always passes; every other key is tested alone against the NL category.
            If Not KeyAscii = KEY_BackSpace Then

                ' A one-character string gives 1 when the character is accepted and 0 when it is
                ' not; for example 'a' gives 0 and is replaced by Chr(0).
                If BuscaCaracter(prChassi.SelectionStart + 1, Chr(KeyAscii)) = 0 Then
                    KeyAscii = 0
                    Beep()
                    e.KeyChar = Chr(0)
                End If

            End If

        Catch ex As Exception
            'tratar erro
            CFunGen.TrataErro(ex)
        End Try

    End Sub


    Private Sub prChassi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prChassi.SelectedIndexChanged

        ' This path raises Change without checking DesignMode.
        RaiseEvent Change()

    End Sub

    Private Sub prVeiChassi_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try

            ExecutaResize()

        Catch ex As Exception
            'tratar erro
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' For example, a width of 200 sets the inner width to 196, and this control's height then
    ''' follows the inner height.
    ''' </summary>
    Private Sub ExecutaResize()
        Try

            prChassi.Width = Me.Width - 4

            Height = prChassi.Height

        Catch ex As Exception
            'tratar erro
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The result starts False and becomes True only when the key's range allows the given
    ''' category; punctuation and control codes stay False.
    ''' </summary>
    Private Function CaracterValido(ByVal TipoCaracter As Short, ByVal KeyAscii As Short) As Boolean
        ' DETERMINA SE O CARACTERE EH PERMITIDO PARA UM DADO TIPO  


        Dim mbValido As Boolean

        mbValido = False

        Select Case KeyAscii
            Case KEY_0 To KEY_9
                If TipoCaracter = n Or TipoCaracter = NL Or TipoCaracter = NLB Then mbValido = True
            Case KEY_A To KEY_Z
                If TipoCaracter = L Or TipoCaracter = LB Or TipoCaracter = NL Or TipoCaracter = NLB Then mbValido = True
            Case Asc("*")

                If mbAceitaAsterisco Then mbValido = True

            Case KEY_Branco
                If TipoCaracter = LB Or TipoCaracter = NLB Then mbValido = True
        End Select

        Return mbValido

    End Function

    ''' <summary>
    ''' Scans left to right using the NL category and returns the 1-based index of the first
    ''' accepted character, or 0; for example "a1" gives 2.
    ''' </summary>
    Private Function BuscaCaracter(ByVal iPos As Short, ByVal Texto As String) As Short

        Dim I As Short
        Dim iTipo As Short
        Dim iRet As Short

        iRet = 0
        iTipo = NL

        'BUSCA PRIMEIRO CARACTERE VALIDO
        For I = 1 To Len(Texto)
            If CaracterValido(iTipo, Asc(Mid(Texto, I, 1))) Then
                iRet = I
                Exit For
            End If
        Next I


        Return iRet

    End Function


    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
End Class
