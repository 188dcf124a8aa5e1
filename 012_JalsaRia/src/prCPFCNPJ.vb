''' <summary>
''' Masked text box for a document number of type TextCPF (11 digits) or TextCGC (14 digits).
''' TipoDocumento picks the mask and clears the text. The Text setter left-pads non-blank input with
''' zeros to the type's length. IsValid checks the two trailing check digits against modulo-11
''' weighted sums of the digits before them. The constructor turns the mask on and runs the
''' TipoDocumento setter once, so the CPF mask is in place from the start.
''' </summary>
Public Class prCPFCNPJ
    Inherits prTextBase

    Private m_Tipo As enumTipoDocumento = enumTipoDocumento.TextCPF

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal Value As String)
            Try
                If Not Value.Trim.Equals("") Then
                    ' Example: "1234567890" as TextCPF becomes "01234567890". Blank input is
                    ' passed through unpadded.
                    Value = Value.PadLeft(CInt(IIf(m_Tipo = enumTipoDocumento.TextCPF, 11, 14)), "0")
                End If
                MyBase.Text = Value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Set
    End Property

    Public Property TipoDocumento() As enumTipoDocumento
        Get
            Return m_Tipo
        End Get
        Set(ByVal value As enumTipoDocumento)
            Try
                ' Text is cleared before m_Tipo changes, so digits typed for one type are not
                ' carried into the other type's mask. Enum values other than these two keep the
                ' previous mask.
                Tipo = value
                Text = ""
                m_Tipo = value
                If m_Tipo = enumTipoDocumento.TextCPF Then
                    Mask = "###\.###\.###\-##"
                ElseIf m_Tipo = enumTipoDocumento.TextCGC Then
                    Mask = "##\.###\.###\/####\-##"
                End If
                Refresh()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Overloads Function IsValid() As Boolean
        Try
            IsValid = False
            ' Zero-pads the numeric value to 11 or 14 digits, so index positions match the layout
            ' the loop expects.
            Dim s As String = Format(System.Convert.ToInt64(Text), CStr(IIf(m_Tipo = enumTipoDocumento.TextCPF, "00000000000", "00000000000000")))

            Dim inDigTot As Integer = IIf(m_Tipo = enumTipoDocumento.TextCPF, 8, 11)
            Dim inDigFim As Integer = CInt(IIf(m_Tipo = enumTipoDocumento.TextCPF, 9, 12))

            Dim i As Integer
            ' Runs twice: for TextCPF cont is 8 then 9, checking digits 9 and 10. For TextCGC cont
            ' is 11 then 12, checking digits 12 and 13.
            For cont = inDigTot To inDigFim
                i = 1
                Dim sum As Long = 0

                ' Walks leftward from position cont with weights 2, 3, 4 and so on. TextCGC wraps
                ' the weight back to 2 after 9, while TextCPF keeps rising to 10 or 11.
                For j = cont To 0 Step -1
                    i = i + 1
                    If m_Tipo = enumTipoDocumento.TextCGC And i > 9 Then
                        i = 2
                    End If
                    sum += System.Convert.ToInt32(s.Substring(j, 1)) * i
                Next

                Dim prov As Integer = sum Mod 11
                prov = 11 - prov
                ' Example: sum Mod 11 = 3 gives 8. A remainder of 0 or 1 gives 11 or 10, which is
                ' replaced by 0.
                If prov > 9 Then
                    prov = 0
                End If

                ' Any mismatch returns False from the function, because IsValid was set to False
                ' at the start.
                If prov <> System.Convert.ToInt32(s.Substring(cont + 1, 1)) Then
                    Exit Function
                End If

            Next

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            'Add any initialization after the InitializeComponent() call.
            ComMascara = True
            ' Runs the TipoDocumento setter even though the field already holds TextCPF, so Tipo,
            ' Mask and the cleared text are all applied.
            TipoDocumento = enumTipoDocumento.TextCPF
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prCPFCNPJ_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ExecutaResize()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ExecutaResize()
        Try
            ' Assigns the current size back to itself, so any layout logic in the size setters
            ' runs again without changing the size.
            Width = Width
            Height = Height
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Re-exposes the base TextMask read-only, marked so it always shows in the editor's member
    ''' lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Shadows ReadOnly Property TextMask() As String
        Get
            Return MyBase.TextMask
        End Get
    End Property
End Class
