Imports iTextSharp.text.pdf
Imports System.IO

''' <summary>
''' A PDF to merge. SingleFace marks a document printed on one side only, which PrPdfMerge follows
''' with a blank page.
''' </summary>
Public Class PrPdfReader
    Inherits PdfReader

    Private mbSingleFace As Boolean = False

    Public Sub New(ByVal filename As String)
        MyBase.New(filename)
    End Sub

    Public Sub New(ByVal filename As String, ByVal bSingleFace As Boolean)
        MyBase.New(filename)
        mbSingleFace = bSingleFace
    End Sub

    Public Sub New(ByVal pdfStream As Stream)
        MyBase.New(pdfStream)
    End Sub

    Public Sub New(ByVal pdfStream As Stream, ByVal bSingleFace As Boolean)
        MyBase.New(pdfStream)
        mbSingleFace = bSingleFace
    End Sub

    Public Sub New(ByVal pdfContents As Byte())
        MyBase.New(pdfContents)
    End Sub

    Public Sub New(ByVal pdfContents As Byte(), ByVal bSingleFace As Boolean)
        MyBase.New(pdfContents)
        mbSingleFace = bSingleFace
    End Sub

    Public ReadOnly Property SingleFace() As Boolean
        Get
            Return mbSingleFace
        End Get
    End Property

End Class
