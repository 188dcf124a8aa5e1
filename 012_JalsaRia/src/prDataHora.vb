' Masked date/time text box whose Estilo selects one of six formats, each with its own mask and
' width. The Estilo setter also re-applies the minimum and maximum bounds, which are kept
' preformatted for the current style, with "Hoje" standing for today. IsValid accepts text that
' parses, formats back to exactly the same masked string and lies within the bounds. SAMD, HMS and
' HM convert between the text and compact digit strings, and OnResize adds or removes a calendar
' button. The button is available only in EstiloDiaMesAno.
Imports System.ComponentModel

Public Class prDataHora
    Inherits prTextBase

    ''' <summary>
    ''' These flags remember that a bound was given as "Hoje", so the getters return "Hoje" and each
    ''' re-application recomputes today's date.
    ''' </summary>
    Private gbDtMaxHoje As Boolean = False
    Private gbDtMinHoje As Boolean = False
    Private giEstilo As TipoEstilo = TipoEstilo.EstiloDiaMesAno
    Private mbExibeCalendario As Boolean = False
    ''' <summary>
    ''' Bounds are stored already formatted for the current Estilo, and "" means no bound.
    ''' </summary>
    Private msDataMaxima As String = ""
    Private msDataMinima As String = ""
    Private mbValorObrigatorio As Boolean = False

    Public Property Estilo() As prDataHora.TipoEstilo
        Get
            Return giEstilo
        End Get
        Set(ByVal value As prDataHora.TipoEstilo)
            Try
                giEstilo = value
                ' The raw text is saved before the mask changes and restored after Refresh.
                Dim sTx As String = MyBase.Text
                Select Case giEstilo
                    Case TipoEstilo.EstiloAno
                        ' Each non-DiaMesAno style turns the calendar off, since the
                        ' ExibeCalendario setter rejects True for them. EstiloDiaMesAno keeps
                        ' whatever setting it had.
                        ExibeCalendario = False
                        Mask = "0000"
                        Width = LeftControl + 35
                    Case TipoEstilo.EstiloDiaMes
                        ExibeCalendario = False
                        Mask = "00/00"
                        Width = LeftControl + 40
                    Case TipoEstilo.EstiloDiaMesAno
                        Mask = "00/00/0000"
                        Width = LeftControl + 70
                    Case TipoEstilo.EstiloHoraMin
                        ExibeCalendario = False
                        Mask = "00:00"
                        Width = LeftControl + 40
                    Case TipoEstilo.EstiloHoraMinSeg
                        ExibeCalendario = False
                        Mask = "00:00:00"
                        Width = LeftControl + 55
                    Case TipoEstilo.EstiloMesAno
                        ExibeCalendario = False
                        Mask = "00/0000"
                        Width = LeftControl + 50
                End Select
                Refresh()

                MyBase.Text = sTx

                ' Re-running the setters reformats the bounds for the new style. A stored bound
                ' that no longer parses as a date is left untouched, because the setter exits
                ' early.
                DataMinima = IIf(gbDtMinHoje, "Hoje", msDataMinima)
                DataMaxima = IIf(gbDtMaxHoje, "Hoje", msDataMaxima)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property ExibeCalendario() As Boolean
        Get
            Return mbExibeCalendario
        End Get
        Set(ByVal value As Boolean)
            Try
                ' The flag is forced off before throwing, so a rejected request leaves no button.
                If value And Estilo <> TipoEstilo.EstiloDiaMesAno Then
                    mbExibeCalendario = False
                    Throw New Exception("A propriedade ExibeCalendario não pode ser configurada com Estilo diferente de Dia/Mês/Ano")
                End If
                If mbExibeCalendario <> value Then
                    mbExibeCalendario = value
                    ' Nudging Width up and back raises OnResize, which rebuilds the button to
                    ' match the new flag.
                    Width += 2
                    Width -= 2
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property DataMaxima() As String
        Set(ByVal value As String)
            Try
                ' Case-insensitive. The value becomes today's date converted to a string, then is
                ' formatted below like any other date.
                If UCase(value) = "HOJE" Then
                    gbDtMaxHoje = True
                    value = Date.Today
                Else
                    If Trim(value) = "" Then
                        value = ""
                        gbDtMaxHoje = False
                    ElseIf Not IsDate(value) Then
                        Exit Property
                    Else
                        gbDtMaxHoje = False
                    End If
                End If
                If value <> "" Then
                    Dim dDat As Date = CDate(value)
                    ' Example: 15/03/2024 under EstiloMesAno is stored as "03/2024". EstiloDiaMes
                    ' falls to Case Else, so it can never hold a bound.
                    Select Case giEstilo
                        Case TipoEstilo.EstiloDiaMesAno
                            value = dDat.ToString("dd\/MM\/yyyy")
                        Case TipoEstilo.EstiloMesAno
                            value = dDat.ToString("MM\/yyyy")
                        Case TipoEstilo.EstiloHoraMinSeg
                            value = dDat.ToString("HH\:mm\:ss")
                        Case TipoEstilo.EstiloHoraMin
                            value = dDat.ToString("HH\:mm")
                        Case TipoEstilo.EstiloAno
                            value = dDat.ToString("yyyy")
                        Case Else
                            value = ""
                    End Select
                End If
                msDataMaxima = value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
        Get
            ' The getter reports "Hoje" rather than the stored date, so the Estilo setter can pass
            ' it back in and get a fresh today.
            Return IIf(gbDtMaxHoje, "Hoje", msDataMaxima)
        End Get
    End Property

    Public Property DataMinima() As String
        Set(ByVal value As String)
            Try
                ' Same rules as DataMaxima, applied to the lower bound.
                If UCase(value) = "HOJE" Then
                    gbDtMinHoje = True
                    value = Date.Today
                Else
                    If Trim(value) = "" Then
                        value = ""
                        gbDtMinHoje = False
                    ElseIf Not IsDate(value) Then
                        Exit Property
                    Else
                        gbDtMinHoje = False
                    End If
                End If
                If value <> "" Then
                    Dim dDat As Date = CDate(value)
                    Select Case giEstilo
                        Case TipoEstilo.EstiloDiaMesAno
                            value = dDat.ToString("dd\/MM\/yyyy")
                        Case TipoEstilo.EstiloMesAno
                            value = dDat.ToString("MM\/yyyy")
                        Case TipoEstilo.EstiloHoraMinSeg
                            value = dDat.ToString("HH\:mm\:ss")
                        Case TipoEstilo.EstiloHoraMin
                            value = dDat.ToString("HH\:mm")
                        Case TipoEstilo.EstiloAno
                            value = dDat.ToString("yyyy")
                        Case Else
                            value = ""
                    End Select
                End If
                msDataMinima = value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
        Get
            Return IIf(gbDtMinHoje, "Hoje", msDataMinima)
        End Get
    End Property

    Public Property ValorObrigatorio() As Boolean
        Get
            Return mbValorObrigatorio
        End Get
        Set(ByVal value As Boolean)
            mbValorObrigatorio = value
        End Set
    End Property

    ''' <summary>
    ''' Gives the value as digits in year-month-day order. Examples: "15/03/2024" gives "20240315",
    ''' "03/2024" gives "20240301", "2024" gives "20240000", and day/month gives the four digits
    ''' "MMdd". Invalid or time styles give "00000000".
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property SAMD() As String
        Get
            Dim bVal As Boolean = False

            ' Required is forced on for the check, so empty text counts as invalid and returns
            ' zeros instead of reaching CDate.
            If Not mbValorObrigatorio Then
                mbValorObrigatorio = True
                bVal = IsValid
                mbValorObrigatorio = False
            Else
                bVal = IsValid()
            End If

            If bVal Then
                Dim dDat As Date = If(giEstilo = TipoEstilo.EstiloAno, Date.MinValue, CDate(TextMask))
                Select Case giEstilo
                    Case TipoEstilo.EstiloDiaMesAno
                        Return dDat.ToString("yyyyMMdd")
                    Case TipoEstilo.EstiloMesAno
                        Return dDat.ToString("yyyyMM") & "01"
                    Case TipoEstilo.EstiloDiaMes
                        Return dDat.ToString("MMdd")
                    Case TipoEstilo.EstiloAno
                        Return Val(MyBase.Text).ToString("0000") & "0000"
                    Case Else
                        Return "00000000"
                End Select
            Else
                Return "00000000"
            End If

        End Get
        Set(ByVal value As String)
            ' Zero or non-numeric input clears the text.
            If Val(value) = 0 Then
                MyBase.Text = ""
            Else

                ' Right-padding allows short input. Example: "202403" becomes "20240300", which
                ' EstiloMesAno turns into "03/2024".
                value = value.PadRight(8, "0")

                Select Case giEstilo
                    Case TipoEstilo.EstiloDiaMesAno
                        value = value.Substring(6, 2) & "/" & value.Substring(4, 2) & "/" & value.Substring(0, 4)
                    Case TipoEstilo.EstiloMesAno
                        value = value.Substring(4, 2) & "/" & value.Substring(0, 4)
                    Case TipoEstilo.EstiloDiaMes
                        ' Reads month then day, mirroring the getter's "MMdd". Example: "0315"
                        ' becomes "15/03".
                        value = value.Substring(2, 2) & "/" & value.Substring(0, 2)
                    Case TipoEstilo.EstiloAno
                        value = value.Substring(0, 4)
                    Case Else
                        value = ""
                End Select

                MyBase.Text = value

                ' A result that fails IsValid, such as a date outside the bounds, is cleared
                ' instead of kept.
                If Not IsValid() Then
                    MyBase.Text = ""
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gives the time as six digits. Examples: "14:30:05" gives "143005", and "14:30" gives
    ''' "143000". Invalid text or date styles give "000000".
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property HMS() As String
        Get
            Dim bVal As Boolean = False

            If Not mbValorObrigatorio Then
                mbValorObrigatorio = True
                bVal = IsValid
                mbValorObrigatorio = False
            Else
                bVal = IsValid()
            End If

            If bVal Then
                Dim dDat As Date = CDate(TextMask)
                Select Case giEstilo
                    Case TipoEstilo.EstiloHoraMinSeg
                        Return dDat.ToString("HHmmss")
                    Case TipoEstilo.EstiloHoraMin
                        Return dDat.ToString("HHmm") & "00"
                    Case Else
                        Return "000000"
                End Select
            Else
                Return "000000"
            End If
        End Get
        Set(ByVal value As String)
            If Val(value) = 0 Then
                MyBase.Text = ""
            Else

                ' Example: "1430" is padded to "143000", which EstiloHoraMin shows as "14:30".
                value = value.PadRight(6, "0")

                Select Case giEstilo
                    Case TipoEstilo.EstiloHoraMinSeg
                        value = value.Substring(0, 2) & ":" & value.Substring(2, 2) & ":" & value.Substring(4, 2)
                    Case TipoEstilo.EstiloHoraMin
                        value = value.Substring(0, 2) & ":" & value.Substring(2, 2)
                    Case Else
                        value = ""
                End Select

                MyBase.Text = value

                If Not IsValid() Then
                    MyBase.Text = ""
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property HM() As String
        Get

            ' Takes hour and minute from HMS, so invalid text gives "0000".
            Return HMS.Substring(0, 4)
        End Get
        Set(ByVal value As String)
            ' Appends zero seconds, so "1430" is sent to HMS as "143000".
            HMS = value & "00"
        End Set
    End Property


    Public Overloads Function IsValid() As Boolean
        Try
            Dim bVal

            bVal = False

            ' Blank text is valid only when ValorObrigatorio is off.
            If Trim(MyBase.Text) = "" And Not mbValorObrigatorio Then
                bVal = True
            ElseIf IsDate(TextMask) Then

                ' Formatting the parsed date back and comparing it with TextMask rejects text that
                ' parses but not in the masked field order and padding.
                Dim dDat As Date = CDate(TextMask)

                Select Case giEstilo
                    Case TipoEstilo.EstiloDiaMesAno
                        bVal = TextMask = dDat.ToString("dd\/MM\/yyyy")
                    Case TipoEstilo.EstiloMesAno
                        bVal = TextMask = dDat.ToString("MM\/yyyy")
                    Case TipoEstilo.EstiloDiaMes
                        bVal = TextMask = dDat.ToString("dd\/MM")
                    Case TipoEstilo.EstiloHoraMinSeg
                        bVal = TextMask = dDat.ToString("HH\:mm\:ss")
                    Case TipoEstilo.EstiloHoraMin
                        bVal = TextMask = dDat.ToString("HH\:mm")
                End Select
            Else
                ' A year alone is checked here, and only needs a value of at least 1000.
                If giEstilo = TipoEstilo.EstiloAno Then
                    bVal = Val(MyBase.Text) >= 1000
                End If
            End If

            If bVal Then
                If IsDate(TextMask) Then

                    If msDataMinima <> "" Then
                        ' DateDiff in seconds from the bound to the text. Example: a minimum of
                        ' 10/03/2024 against 09/03/2024 gives -86400, so the value is invalid.
                        ' Bounds apply only when TextMask parses as a date, so a bare year is
                        ' never range-checked.
                        If DateDiff("s", msDataMinima, TextMask) < 0 Then
                            bVal = False
                        End If
                    End If

                    If msDataMaxima <> "" Then
                        If DateDiff("s", msDataMaxima, TextMask) > 0 Then
                            bVal = False
                        End If
                    End If

                End If

            End If

            Return bVal
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Guards against re-entry, because OnResize changes Width, which raises OnResize again.
    ''' </summary>
    Private mbExecutaResize As Boolean = False
    Public Sub New()
        InitializeComponent()
        Try
            ComMascara = True
            ' Assigns the field's own value to run the Estilo setter, which applies the default
            ' mask and width.
            Estilo = giEstilo
            MyBase.Text = ""
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)

        Try
            If mbExecutaResize Then Exit Sub
            mbExecutaResize = True
            MyBase.OnResize(e)

            ' Every existing button is removed and its width plus the 3-pixel gap handed back, so
            ' the control returns to its button-less width before the button is re-added.
            While Not Me.Controls("btnCalendario") Is Nothing
                RemoveHandler Me.Controls("btnCalendario").Click, AddressOf btnCalendario_Click
                Width = Width - (Controls("btnCalendario").Width + 3)
                Me.Controls.RemoveByKey("btnCalendario")
            End While

            If mbExibeCalendario Then
                Dim btn As New prButton
                btn.Name = "btnCalendario"
                AddHandler btn.Click, AddressOf btnCalendario_Click
                Controls.Add(btn)
                btn.BringToFront()
                btn.Text = "..."
                btn.Width = 25
                btn.Height = MaskedTextBox1.Height
                btn.Top = MaskedTextBox1.Top
                ' The control grows by the button and gap while the text box shrinks by the same,
                ' so the text area keeps its width and the button sits at the right edge.
                Width = Width + (btn.Width + 3)
                btn.Left = Width - btn.Width
                MaskedTextBox1.Width -= (btn.Width + 3)
                btn.Visible = True
            End If
            mbExecutaResize = False
        Catch ex As Exception
            ' The guard is reset on failure too, or every later resize would be skipped.
            mbExecutaResize = False
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnCalendario_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim sDat As String = Me.TextMask
            Dim FC As New frmSelecionaData

            FC.StartPosition = FormStartPosition.Manual
            ' Converts the text box position to screen coordinates and drops it by the box's
            ' height, so the picker opens just below the field.
            Dim pp As Point = Me.PointToScreen(MaskedTextBox1.Location)
            pp.Y = pp.Y + MaskedTextBox1.Height
            FC.Location = pp

            ' The picker receives the current text and both bounds. When CarregaForm returns True,
            ' sDat is written back as the text.
            If FC.CarregaForm(sDat, msDataMinima, msDataMaxima) Then MyBase.Text = sDat
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' EstiloDiaMesAno comes first, so it is the enum's default value.
    ''' </summary>
    Public Enum TipoEstilo
        EstiloDiaMesAno
        EstiloMesAno
        EstiloDiaMes
        EstiloHoraMinSeg
        EstiloHoraMin
        EstiloAno
    End Enum


End Class
