' Plain record of one grid cell's column index, row, text, content kind and a flag, all publicly
' writable.
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports iTextSharp.text.html

Friend Class ItemDataGrid

    Public IndiceColuna As Integer = 0
    Public Linha As Integer = 0
    Public X As Single = 0
    ''' <summary>
    ''' Defaults to an empty string rather than Nothing.
    ''' </summary>
    Public Texto As String = ""
    Public TipoColuna As String = "" 'I=imagem, T=texto
    Public Hachura As Boolean = False

End Class
