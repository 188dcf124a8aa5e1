''' <summary>
''' Splits a delimited row into its columns, keeping all columns in Value and the first column in
''' Text. Setting Text also overwrites Value(0), so the two stay in step as long as Value holds at
''' least one element.
''' </summary>
Public Class CItemCombo

    Public Sub New(ByVal sItem As String, ByVal sColDelim As String)
        Try

            Dim ls As New List(Of String)

            ls.AddRange(Split(sItem, sColDelim))

            If ls.Count > 0 Then
                Value.AddRange(ls)
            End If
            Text = ls.Item(0)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    Private msText As String = ""
    Public Property Text() As String
        Get
            Return msText
        End Get
        Set(ByVal sValue As String)
            ' Value(0) is overwritten too, so replacing Value with an empty list makes this setter
            ' throw.
            msText = sValue
            Value.Item(0) = sValue
        End Set
    End Property

    Private mlValue As New List(Of String)
    Public Property Value() As List(Of String)
        Get
            Return mlValue
        End Get
        Set(ByVal value As List(Of String))
            mlValue = value
        End Set
    End Property
End Class
