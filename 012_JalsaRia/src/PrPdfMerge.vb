' Concatenates PDF sources, queued as PrPdfReader objects, into one output file with iTextSharp,
' importing each page onto a new page of a single Document. Callers add sources through the
' AddDocument overloads, optionally set BaseFont, EnablePagination and BlankBageAfterDoc, then
' call the public Merge with an output path. That path is kept in msFilename and also names a
' temporary file written and deleted for every source. When enabled, Merge stamps "n de total"
' page numbers and inserts a blank page taken from the embedded "BlankPage" resource. A separate
' method turns one image into a one-page A4 PDF.
Imports Itextsharp.text
Imports Itextsharp.text.pdf
Imports System.IO
Imports System

Public Class PrPdfMerge
    Dim msFilename As String
    ''' <summary>
    ''' When true, Merge adds one blank page after each source that is not single-face and has an
    ''' odd page count, so such a source fills an even number of output pages.
    ''' </summary>
    Private mbBlankPageAfterDoc As Boolean = False

    Public Property BlankBageAfterDoc() As Boolean
        Get
            Return mbBlankPageAfterDoc
        End Get
        Set(ByVal value As Boolean)
            mbBlankPageAfterDoc = value
        End Set
    End Property

    ''' <summary>
    ''' Each overload wraps its source in a PrPdfReader and appends it, so output order equals the
    ''' order of the calls. The bSingleFace overloads mark the reader as single-face, which Merge
    ''' checks per document.
    ''' </summary>
    Public Sub AddDocument(ByVal filename As String)
        moDocuments.Add(New PrPdfReader(filename))

    End Sub
    Public Sub AddDocument(ByVal filename As String, ByVal bSingleFace As Boolean)
        moDocuments.Add(New PrPdfReader(filename, bSingleFace))
    End Sub
    Public Sub AddDocument(ByVal pdfStream As Stream)
        moDocuments.Add(New PrPdfReader(pdfStream))
    End Sub
    Public Sub AddDocument(ByVal pdfStream As Stream, ByVal bSingleFace As Boolean)
        moDocuments.Add(New PrPdfReader(pdfStream, bSingleFace))
    End Sub
    Public Sub AddDocument(ByVal pdfContents As Byte())
        moDocuments.Add(New PrPdfReader(pdfContents))
    End Sub
    Public Sub AddDocument(ByVal pdfContents As Byte(), ByVal bSingleFace As Boolean)
        moDocuments.Add(New PrPdfReader(pdfContents, bSingleFace))
    End Sub
    Public Sub AddDocument(ByVal pdfDocument As PrPdfReader)
        moDocuments.Add(pdfDocument)
    End Sub

    ''' <summary>
    ''' The path must be non-blank and at least one document must be queued. FileMode.Create
    ''' overwrites an existing file. The new stream is closed by the private Merge.
    ''' </summary>
    Public Sub Merge(ByVal outputFilename As String, Optional ByVal comPaginaEmBrancoAtras As Boolean = True)
        If outputFilename Is Nothing OrElse outputFilename.Trim = String.Empty Then Throw New ArgumentException("Nome do arquivo de saída não poder ser uma string em branco.")
        If moDocuments.Count = 0 Then Throw New Exception("Lista deve conter ao menos UM documento.")
        msFilename = outputFilename
        Me.Merge(New FileStream(outputFilename, FileMode.Create), comPaginaEmBrancoAtras)
    End Sub

    Private Sub Merge(ByVal outputStream As Stream, Optional ByVal comPaginaEmBrancoAtras As Boolean = True)
        If outputStream Is Nothing Or Not outputStream.CanWrite Then Throw New Exception("OutputStream não pode ser nulo.")

        Dim oDocument As Document = Nothing
        Dim oPdfWriter As PdfWriter
        Dim oPdfContent As PdfContentByte

        Try
            oDocument = New Document()
            oPdfWriter = PdfWriter.GetInstance(oDocument, outputStream)
            oDocument.Open()

            oPdfContent = oPdfWriter.DirectContent

            ' The total is summed before any page is written, so every stamp shows the final
            ' count. It counts source pages only, because inserted blank pages are not numbered.
            If mbEnablePagination Then
                miTotalPages = 0
                For Each oDoc As PdfReader In moDocuments
                    miTotalPages += oDoc.NumberOfPages
                Next
            End If

            Dim iCurrentPage As Integer = 1

            For Each oDocument_Temp As PrPdfReader In moDocuments
                ' The last four characters are cut off and replaced by "_TEMP.pdf", so "out.pdf"
                ' gives "out_TEMP.pdf". A path without a four-character extension yields an
                ' unexpected name.
                Dim fileTemp As String = msFilename.Substring(0, msFilename.Length - 4) + "_TEMP.pdf"
                Dim streamTemp As New FileStream(fileTemp, FileMode.Create, FileAccess.Write)
                Try
                ' The stamper writes a re-encrypted copy of the source to the temp file. Pages are
                ' then imported from the stamper's reader, and the Finally block deletes the temp
                ' file for each source.
                Dim objStamper As New PdfStamper(oDocument_Temp, streamTemp)
                Dim iPermission As Integer = 0
                iPermission = PdfWriter.ALLOW_PRINTING Or PdfWriter.ALLOW_MODIFY_CONTENTS Or PdfWriter.ALLOW_COPY Or PdfWriter.ALLOW_MODIFY_ANNOTATIONS Or PdfWriter.ALLOW_FILL_IN Or PdfWriter.ALLOW_SCREENREADERS Or PdfWriter.ALLOW_ASSEMBLY
                objStamper.SetEncryption(False, "", "", iPermission)

                For iPageNum As Integer = 1 To objStamper.Reader.NumberOfPages
                    oDocument.NewPage()

                    Dim oPdfImportedPage As PdfImportedPage = oPdfWriter.GetImportedPage(objStamper.Reader, iPageNum)

                    oPdfContent.AddTemplate(oPdfImportedPage, 0, 0)

                    If mbEnablePagination Then
                        oPdfContent.BeginText()
                        oPdfContent.SetFontAndSize(Me.BaseFont, 9)
                        ' Centred at x=520, y=5 points with no rotation. With sources of 3 and 2
                        ' pages, the labels run "1 de 5" to "5 de 5".
                        oPdfContent.ShowTextAligned(PdfContentByte.ALIGN_CENTER, String.Format("{0} de {1}", iCurrentPage, miTotalPages), 520, 5, 0)
                        oPdfContent.EndText()
                    End If
                    iCurrentPage += 1

                    ' A single-face source gets a blank page after every one of its pages when
                    ' comPaginaEmBrancoAtras is true, so 3 pages become 6.
                    If oDocument_Temp.SingleFace And comPaginaEmBrancoAtras Then
                        Dim aBlankPage As Object = My.Resources.ResourceManager.GetObject("BlankPage")
                        Dim BlankDocument As PrPdfReader = New PrPdfReader(CType(aBlankPage, Byte()))

                        oDocument.NewPage()
                        oPdfContent.AddTemplate(oPdfWriter.GetImportedPage(BlankDocument, 1), 0, 0)

                    End If

                Next
                streamTemp.Close()

                ' With BlankBageAfterDoc set, a 3-page double-sided source becomes 4 output pages,
                ' while a 4-page one gets nothing added.
                If mbBlankPageAfterDoc And Not oDocument_Temp.SingleFace And Not (objStamper.Reader.NumberOfPages Mod 2 = 0) Then
                    Dim aBlankPage As Object = My.Resources.ResourceManager.GetObject("BlankPage")
                    Dim BlankDocument As PrPdfReader = New PrPdfReader(CType(aBlankPage, Byte()))

                    oDocument.NewPage()
                    oPdfContent.AddTemplate(oPdfWriter.GetImportedPage(BlankDocument, 1), 0, 0)

                End If
                Finally
                    streamTemp.Close()
                    File.Delete(fileTemp)
                End Try
            Next 'oDocument_Temp

        Catch ex As Exception
            ' Any failure is rewrapped with the same message and the original exception as inner.
            Throw New Exception(ex.Message, ex)
        Finally
            ' The document is closed before the stream so iTextSharp can finish writing its output
            ' first.
            outputStream.Flush()
            If oDocument IsNot Nothing Then oDocument.Close()
            outputStream.Close()
        End Try

    End Sub

    Private ReadOnly moDocuments As List(Of PrPdfReader) = New List(Of PrPdfReader)
    Private miTotalPages As Integer
    Private mbEnablePagination As Boolean = False
    ''' <summary>
    ''' Font for the page-number text, read only while pagination is enabled.
    ''' </summary>
    Private moBaseFont As BaseFont

    Public Property BaseFont() As BaseFont
        Get
            Return moBaseFont
        End Get
        Set(ByVal value As BaseFont)
            moBaseFont = value
        End Set
    End Property

    Public Property EnablePagination() As Boolean
        Get
            Return mbEnablePagination
        End Get
        Set(ByVal value As Boolean)
            mbEnablePagination = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until the public Merge has been called.
    ''' </summary>
    Public ReadOnly Property Filename() As String
        Get
            Return msFilename
        End Get
    End Property

    ''' <summary>
    ''' Returns the live list, so changes made by callers affect the next Merge.
    ''' </summary>
    Public ReadOnly Property Documents() As List(Of PrPdfReader)
        Get
            Return moDocuments
        End Get
    End Property

    Public Sub New()
        MyBase.New()


    End Sub
    ''' <summary>
    ''' Converte uma imagem Tiff em Pdf.
    ''' </summary>
    ''' <param name="sCaminhoImagem">A imagem Tiff.</param>
    ''' <param name="sCaminhoPDF">Local onde o PDF será salvo.</param>
    ''' <remarks></remarks>
    Public Sub CreatePDFFileFromImage(ByVal sCaminhoImagem As String, ByVal sCaminhoPDF As String)

        ' A4 page with margins of 10 left, 10 right, 42 top and 35 bottom.
        Dim doc As iTextSharp.text.Document = New iTextSharp.text.Document(PageSize.A4, 10, 10, 42, 35)
        Try
            Dim writer As PdfWriter = PdfWriter.GetInstance(doc, New FileStream(sCaminhoPDF, FileMode.Create))
            doc.Open()
            Dim img = iTextSharp.text.Image.GetInstance(sCaminhoImagem)
            ' The image is fitted inside 670x590 keeping its aspect ratio, then narrowed to 550
            ' wide if needed. A 1000x500 image becomes 670x335, then 550x275.
            img.ScaleToFit(670, 590)

            If img.ScaledWidth > 550 Then
                img.ScaleToFit(550, img.ScaledHeight)
            End If

            img.Alignment = Element.ALIGN_CENTER
            doc.Add(img)
        Catch docEx As iTextSharp.text.DocumentException
            Throw
        Catch ioEx As System.IO.IOException
            Throw
        Catch ex As Exception
            Throw
        Finally
            ' doc.Close runs even after a failure, and every Catch rethrows the exception
            ' unchanged.
            doc.Close()
        End Try

    End Sub

End Class
