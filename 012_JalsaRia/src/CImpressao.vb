' Prints selected containers of a Windows Forms form, either straight to the printer or through a
' print preview. Their visible child controls become entries in a SortedList, and the
' PrintDocument's PrintPage handler draws those entries page by page. The lists are built only
' when subImprimir finds mbPrimeiroSubImprimir set, because every text measurement uses the
' Graphics of the current PrintPageEventArgs. Body, header and footer containers each get their
' own list. Each page draws the footer first to fix the lowest usable Y, then the header, then
' body entries from a saved index until one no longer fits. The helpers share YAtual, MargemFinal
' and moPrint, while miCont, miLinhaDGV and mbImpDGV carry progress from one page to the next.
Imports System.Drawing.Printing
Public Class CImpressao
    ''' <summary>
    ''' The margins are recomputed on every page as the page bounds inset by 5 units. They stay 0
    ''' until subImprimir first runs, so every layout step that divides by them is only reached from
    ''' there.
    ''' </summary>
    Private MargemEsquerda As Single = 0
    Private MargemSuperior As Single = 0
    Private MargemDireita As Single = 0
    Private MargemInferior As Single = 0
    ''' <summary>
    ''' A one-unit black pen shared by rules, boxes and check marks.
    ''' </summary>
    Private CanetaDaImpressora As New Pen(Color.Black, 1)

    Private moFonteCabecalho = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Bold, GraphicsUnit.Point)
    Private moFonteNegrito = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point)
    Private moFonteNormal = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point)
    Private PaginaAtual As Integer = 1

    ''' <summary>
    ''' Body entries keyed "frame|level|top|left". The numbers are zero-padded, so the string order
    ''' follows frame, then level, then top, then left.
    ''' </summary>
    Private m_listaControles As SortedList
    ''' <summary>
    ''' A running frame counter used as the first key part. ImprimirFrames does not reset it, so
    ''' numbers keep rising across the header, footer and body lists and across jobs.
    ''' </summary>
    Private miContFrame As Integer = 0
    Private moForm As Form
    Private moFrames As List(Of Control)
    Private miAltTexto As Single = 0
    ''' <summary>
    ''' Top of the frame being laid out, derived from the entries already in the list.
    ''' </summary>
    Private miTop As Single = 0
    ''' <summary>
    ''' Index into m_listaControles of the next entry to print. It survives between PrintPage calls,
    ''' so a page resumes where the previous one stopped.
    ''' </summary>
    Private miCont As Integer = 0
    ''' <summary>
    ''' Set to 0 when a job starts and raised at the start of each page.
    ''' </summary>
    Private miNumPag As Integer = 1
    ''' <summary>
    ''' Lowest Y that body content may reach. ImprimeRodape returns it on every page.
    ''' </summary>
    Private MargemFinal As Single = 0
    ''' <summary>
    ''' Next grid row to print, kept across pages.
    ''' </summary>
    Private miLinhaDGV As Integer = 0
    ''' <summary>
    ''' True while a DataGridView still has rows left. subImprimir then continues that grid on the
    ''' next page before printing anything else.
    ''' </summary>
    Private mbImpDGV As Boolean = False
    Private msDataHora As String = ""
    ''' <summary>
    ''' Current drawing line shared by every Print helper. Each helper draws at this Y, and some of
    ''' them advance it.
    ''' </summary>
    Private YAtual As Single = 0
    ''' <summary>
    ''' A third of the height of the last PictureBox met by OrdenaControles. It is added to the gap
    ''' before the next frame.
    ''' </summary>
    Private YImagem As Single = 0
    ''' <summary>
    ''' Event args of the page being drawn. AlturaTexto and LarguraTexto measure with its Graphics,
    ''' so they only work during PrintPage.
    ''' </summary>
    Private moPrint As PrintPageEventArgs
    Private moSender As Object
    ''' <summary>
    ''' The grid being printed, kept so an unfinished grid can be resumed on the next page.
    ''' </summary>
    Private moDGV As DataGridView
    ''' <summary>
    ''' Name of the last grid drawn through PrintControls. A different name restarts the row count.
    ''' </summary>
    Private sNomeDGV As String = ""
    ''' <summary>
    ''' Set by the constructor, or by OrdenaControles when a grid is wider than the printable width.
    ''' Nothing in this class sets it back to False.
    ''' </summary>
    Private mbPaisagem As Boolean = False
    ''' <summary>
    ''' Entries of the frame labelled as header, redrawn on every page. Nothing when no header frame
    ''' was given.
    ''' </summary>
    Private m_listaContolesCabecalho As SortedList
    ''' <summary>
    ''' Entries of the frame labelled as footer, redrawn on every page. Nothing when no footer frame
    ''' was given.
    ''' </summary>
    Private m_listaContolesRodape As SortedList
    ''' <summary>
    ''' Height of the title banner of the last PRFRAME with a non-blank title. It is added to the Y
    ''' of every later entry, because the banner takes space that the form's own layout does not
    ''' have.
    ''' </summary>
    Private YFrame As Single = 0
    Private msTitulo As String = ""
    ''' <summary>
    ''' Frame titles keyed by control Handle. Each title is the string passed before the frame, or
    ''' else the frame's Text.
    ''' </summary>
    Private m_lstTituloFrames As Hashtable
    ''' <summary>
    ''' True when the next PrintPage must rebuild the lists. ImprimirFrames sets it, and so does
    ''' subImprimir after the last entry prints.
    ''' </summary>
    Private mbPrimeiroSubImprimir As Boolean = False
    ''' <summary>
    ''' The ImprimirFrames arguments, strings and controls mixed, kept until the first page parses
    ''' them.
    ''' </summary>
    Private moFramesOBJ As List(Of Object)

    Public ReadOnly Property listaControles() As SortedList
        Get
            Return m_listaControles
        End Get
    End Property

    ''' <summary>
    ''' Builds one sorted list for the given frames. Each frame gets an entry at level 00 plus the
    ''' entries OrdenaControles returns for its children, and frames are stacked downward with a gap
    ''' between them. A second pass marks entries that sit beside the next one for truncation and
    ''' grows multi-line text, pushing every later entry down. It measures text and uses the
    ''' margins, so it must run inside PrintPage.
    ''' </summary>
    Public Function funListaColecaoDeControles(oForm As Form, ByVal ParamArray oFrames() As Control) As SortedList
        Dim iDiferencaDoController As Integer
        Dim iAcumAlturaCorrecaoFrames As Integer
        Dim iAltFrame As Integer
        Dim listaAuxiliar As SortedList
        Dim listaPrincipal As SortedList
        Dim objImp As cObjImpressao
        Dim oControle As Control
        Dim sKeys() As String
        Dim iCont As Integer
        Try
            listaPrincipal = New SortedList   'A lista que ir conter o dicionario com todos os controles a serem impressos
            listaAuxiliar = New SortedList   'A lista que ir receber o retorno de quando a funçao se auto chama
            iAcumAlturaCorrecaoFrames = 0
            iDiferencaDoController = 0
            iAltFrame = 0
            For Each oControle In oFrames
                    ' The frame number advances for every frame.
                    miContFrame += 1
                    ' The first frame starts at 10. For later frames, the last key belongs to the
                    ' previous frame: it has the highest frame number, then the highest level and,
                    ' within that, the highest top. Its third part plus 30 gives the new top, e.g.
                    ' "01|00|0250|0012" gives 280, plus YImagem if the previous frame held a
                    ' picture.
                    If listaPrincipal.Count = 0 Then
                        miTop = 10
                    Else
                        sKeys = Split(listaPrincipal.GetKey(listaPrincipal.Count - 1), "|")
                        miTop = CSng(sKeys(2)) + 30
                        If YImagem > 0 Then
                            miTop += YImagem
                        End If
                    End If

                If oControle.Controls.Count > 0 Then
                    ' Children are placed 5 below the frame's top and shifted by the frame's left.
                    ' With non-negative locations they therefore sort after the frame's own
                    ' level-00 entry at miTop.
                    listaAuxiliar = OrdenaControles(oControle, miContFrame, 0, CInt(miTop + 5), oControle.Location.X)
                    If listaAuxiliar.Count > 0 Then
                        listaPrincipal = AdicionaControlesNaLista(listaAuxiliar, listaPrincipal)
                    End If
                End If
                objImp = New cObjImpressao
                With objImp
                    .Controle = oControle
                    .X = oControle.Location.X
                    .Y = miTop
                    .Width = oControle.ClientSize.Width
                    .Height = oControle.ClientSize.Height
                    ' Header and footer frames have no stored title, so the Hashtable lookup
                    ' returns Nothing for them.
                    .Text = m_lstTituloFrames.Item(oControle.Handle)
                    .MultiLine = False
                    .Trucar = False
                    .EhFramePrincipal = True
                    .NivelRecursivo = 0
                End With
                ' The frame entry's key has level 00 and top miTop, so it precedes its own
                ' children in the list.
                listaPrincipal.Add(miContFrame.ToString("00") & "|00|" & miTop.ToString("0000") & "|" & oControle.Left.ToString("0000"), objImp)
            Next
            ' Second pass in key order. iAcumAlturaCorrecaoFrames sums every height gained by
            ' multi-line text so far and is added to each later entry's Y.
            With listaPrincipal
                For iCont = 0 To .Count - 1
                    If iCont < listaPrincipal.Count - 1 Then
                        ' This compares the controls' own Location, which is relative to each
                        ' control's parent. When the next entry's top lies within the current
                        ' control's height, the two are treated as side by side. The current entry
                        ' is then flagged for truncation, and an AutoSize label is cut to end
                        ' where the next control starts.
                        If (.GetByIndex(iCont + 1).Controle.Location.Y >= .GetByIndex(iCont).Controle.Location.Y) And _
                        (.GetByIndex(iCont + 1).Controle.Location.Y <= (.GetByIndex(iCont).Controle.Location.Y + .GetByIndex(iCont).Controle.Size.Height)) Then
                            If TypeOf .GetByIndex(iCont).Controle Is Label Then
                                If CType(.GetByIndex(iCont).Controle, Label).AutoSize Then
                                    .GetByIndex(iCont).Width = .GetByIndex(iCont + 1).Controle.Location.X - .GetByIndex(iCont).Controle.Location.X
                                End If
                            End If
                            .GetByIndex(iCont).Trucar = True
                        End If
                    End If
                    .GetByIndex(iCont).Y += iAcumAlturaCorrecaoFrames
                    ' .Controle.MultiLine is late-bound. A control without that property throws
                    ' here, and the empty Catch leaves its entry unchanged, so only controls
                    ' exposing MultiLine with it set take this path.
                    Try
                        If .GetByIndex(iCont).Controle.MultiLine Then
                            .GetByIndex(iCont).MultiLine = True
                            ' The line count is the text width divided by the available width.
                            ' That width is the entry's own Width when the next entry lies to its
                            ' right. Otherwise it is the space up to the right margin, and then
                            ' truncation is dropped and Width set to 0 so PrintText uses the whole
                            ' line.
                            If .GetByIndex(iCont).Trucar Then
                                If iCont < listaPrincipal.Count - 1 Then
                                    If .GetByIndex(iCont + 1).X <= .GetByIndex(iCont).X Then
                                        iAltFrame = Math.Ceiling(LarguraTexto(.GetByIndex(iCont).Text, .GetByIndex(iCont).Controle.Font) / (MargemDireita - .GetByIndex(iCont).X))
                                        .GetByIndex(iCont).Width = 0
                                        .GetByIndex(iCont).Trucar = False
                                    Else
                                        iAltFrame = Math.Ceiling(LarguraTexto(.GetByIndex(iCont).Text, .GetByIndex(iCont).Controle.Font) / .GetByIndex(iCont).Width)
                                    End If
                                Else
                                    iAltFrame = Math.Ceiling(LarguraTexto(.GetByIndex(iCont).Text, .GetByIndex(iCont).Controle.Font) / (MargemDireita - MargemEsquerda - .GetByIndex(iCont).X))
                                    .GetByIndex(iCont).Width = 0
                                    .GetByIndex(iCont).Trucar = False
                                End If
                            Else
                                iAltFrame = Math.Round(LarguraTexto(.GetByIndex(iCont).Text, .GetByIndex(iCont).Controle.Font) / (MargemDireita - MargemEsquerda - .GetByIndex(iCont).X))
                                .GetByIndex(iCont).Width = 0
                                .GetByIndex(iCont).Trucar = False
                            End If
                            ' Example: text 900 wide over 300 of space gives 3 lines. At a line
                            ' height of 13 that is 39, so a control 20 high gains 19, and every
                            ' later entry's Y is raised by 19.
                            iDiferencaDoController = CInt(iAltFrame * Math.Ceiling(AlturaTexto(.GetByIndex(iCont).Text, .GetByIndex(iCont).Controle.Font)))
                            iDiferencaDoController = iDiferencaDoController - .GetByIndex(iCont).Height
                            If iDiferencaDoController > 0 Then
                                iAcumAlturaCorrecaoFrames += iDiferencaDoController
                            End If
                            ' Height grows by the whole running total, not only by this entry's
                            ' own gain.
                            .GetByIndex(iCont).Height += iAcumAlturaCorrecaoFrames
                        End If
                    Catch ex As Exception

                    End Try

                Next
            End With
            Return listaPrincipal
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Recursively turns oFrame's visible children into entries at page-relative X and Y: each
    ''' control's location plus the accumulated iLeft and iTop. The type name decides whether a
    ''' control becomes an entry, is expanded as a container, or is dropped. YImagem is reset at the
    ''' start of every call, including recursive ones.
    ''' </summary>
    Private Function OrdenaControles(oFrame As Control, iContFrame As Integer, iNivelRecursivo As Single, iTop As Integer, iLeft As Single) As SortedList
        Try
            Dim listaAuxiliar As SortedList
            Dim listaPrincipal As SortedList
            Dim objImp As cObjImpressao
            Dim oType As Type
            Dim oControle As Control
            Dim oDataGrid As DataGridView
            Dim oColumnDGV As DataGridViewColumn
            Dim sTipoControle As String
            Dim iLargura As Single

            listaPrincipal = New SortedList
            listaAuxiliar = New SortedList
            YImagem = 0
            For iCont As Integer = 0 To oFrame.Controls.Count - 1
                oControle = oFrame.Controls(iCont)
                If oControle.Visible Then
                    objImp = New cObjImpressao
                    With objImp
                        .Controle = oControle
                        .X = oControle.Location.X + iLeft
                        .Y = oControle.Location.Y + iTop
                        .Width = oControle.ClientSize.Width
                        .Height = oControle.ClientSize.Height
                        .Text = oControle.Text
                        .Font = oControle.Font
                        .MultiLine = False
                        .Trucar = False
                        .EhFramePrincipal = False
                        .NivelRecursivo = iNivelRecursivo
                    End With
                    oType = oControle.GetType
                    sTipoControle = oType.Name.ToUpper
                    ' A picture also sets YImagem to a third of its height, which widens the gap
                    ' before the next frame.
                    If sTipoControle = "PICTUREBOX" Then
                        listaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), objImp)
                        YImagem = oControle.ClientSize.Height / 3
                    ElseIf sTipoControle = "LABEL" Then
                        ' Labels are raised by 3 in both the entry and its key.
                        objImp.Y = objImp.Y - 3
                        listaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop - 3 + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), objImp)
                    ElseIf sTipoControle = "TEXTBOX" Or sTipoControle = "COMBOBOX" Or sTipoControle = "CHECKBOX" Or sTipoControle = "MASKEDTEXTBOX" Then
                        listaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), objImp)
                    ElseIf sTipoControle = "DATAGRIDVIEW" Then
                        listaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), objImp)
                        iLargura = 0
                        oDataGrid = oControle
                        ' Adds each column's width plus 10. Example: printable width 817 with
                        ' columns of 300 gives 310, 620, then 930, which switches to landscape.
                        For Each oColumnDGV In oDataGrid.Columns
                            iLargura += oColumnDGV.Width + 10
                            If iLargura > MargemDireita - MargemEsquerda Then
                                mbPaisagem = True
                                Exit For
                            End If
                        Next
                    ElseIf sTipoControle = "PRFRAME" Or sTipoControle = "GROUPBOX" Or sTipoControle = "TABPAGE" Then
                        ' For named containers, the children keep the caller's level in their
                        ' keys. The container itself is keyed and marked one level higher, and
                        ' PrintControls reads that level to print its text as a bold heading
                        ' instead of a banner. A container with no printable children adds
                        ' nothing.
                        objImp.NivelRecursivo += 1
                        listaAuxiliar = OrdenaControles(oControle, iContFrame, iNivelRecursivo, iTop + oControle.Location.Y, iLeft + oControle.Location.X)
                        If listaAuxiliar.Count > 0 Then
                            listaPrincipal.Add(iContFrame.ToString("00") & "|" & (iNivelRecursivo + 1).ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), objImp)
                            listaPrincipal = AdicionaControlesNaLista(listaAuxiliar, listaPrincipal)
                        End If
                    ElseIf sTipoControle = "PRLISTA" Then
                        ' A PRLISTA stays a single entry, which CFunGen draws as a whole.
                        listaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), objImp)
                    Else
                        ' Any other control with children is expanded one level deeper and gets no
                        ' entry of its own. A childless control of an unlisted type is dropped.
                        If oControle.Controls.Count > 0 Then
                            listaAuxiliar = OrdenaControles(oControle, iContFrame, iNivelRecursivo + 1, iTop + oControle.Location.Y, iLeft + oControle.Location.X)
                            If listaAuxiliar.Count > 0 Then
                                listaPrincipal = AdicionaControlesNaLista(listaAuxiliar, listaPrincipal)
                            End If
                        End If
                    End If
                End If
            Next

            Return listaPrincipal
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Copies every key and value of listaAuxiliar into listaPrincipal and returns that same
    ''' listaPrincipal. SortedList.Add throws when a key is already present, so two entries with
    ''' equal frame, level, top and left stop the build. That exception reaches the caller wrapped.
    ''' </summary>
    Private Function AdicionaControlesNaLista(listaAuxiliar As SortedList, listaPrincipal As SortedList) As SortedList
        Try
            With listaAuxiliar
                For iCont As Integer = 0 To .Count - 1
                    listaPrincipal.Add(.GetKey(iCont), .GetByIndex(iCont))
                Next
            End With
            Return listaPrincipal
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub ImprimirFrames(oForm As Form, bPreview As Boolean, ByVal ParamArray oFrames() As Object)
        Try
            ' The form's Text becomes the page title.
            ImprimirFrames(oForm.Text, oForm, bPreview, oFrames)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a print job. It resets the page-progress fields, records the title, the print time
    ''' and the arguments, and hooks subImprimir to PrintPage. In oFrames a string names the control
    ''' after it: "RODAP" marks the footer, "CABE" the header, and any other string becomes the
    ''' frame's printed title. No list is built here.
    ''' </summary>
    Public Sub ImprimirFrames(sTitulo As String, oForm As Form, bPreview As Boolean, ByVal ParamArray oFrames() As Object)
        Dim PD As PrintPreviewDialog
        Dim prtdoc As PrintDocument

        Try
            YAtual = 0
            YImagem = 0
            miTop = 0
            miCont = 0
            YFrame = 0
            miLinhaDGV = 0
            miNumPag = 0
            miCont = 0
            m_listaContolesCabecalho = Nothing
            m_listaContolesRodape = Nothing
            m_lstTituloFrames = New Hashtable  'Para impressao do titulo dos frames
            ' Fixed once per job, so every page shows the same time.
            msDataHora = Format(Today(), "dd/MM/yyyy") & " " & Format(Now(), "HH:mm:ss")
            msTitulo = sTitulo
            moForm = oForm
            moFramesOBJ = New List(Of Object)
            moFramesOBJ.AddRange(oFrames)
            mbPrimeiroSubImprimir = True

            prtdoc = New PrintDocument
            ' mbPaisagem is not cleared here, so a landscape switch made during an earlier job on
            ' this instance carries over.
            prtdoc.PrinterSettings.DefaultPageSettings.Landscape = mbPaisagem
            prtdoc.DefaultPageSettings.Landscape = mbPaisagem
            AddHandler prtdoc.PrintPage, AddressOf subImprimir
            ' The preview dialog is modal, and both the dialog and the document are disposed once
            ' it closes. PrintDocument.Print raises PrintPage for every page before it returns.
            If bPreview Then
                PD = New PrintPreviewDialog
                With PD
                    .Document = prtdoc
                    .WindowState = FormWindowState.Normal
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão de " & oForm.Text
                    .ShowDialog()
                    .Dispose()
                End With
                prtdoc.Dispose()
            Else
                prtdoc.Print()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one page. It sets the margins and page number, builds the lists when asked, and draws
    ''' the footer, the header, then body entries from miCont until one would cross MargemFinal.
    ''' HasMorePages then asks for another page whenever it stopped early.
    ''' </summary>
    Private Sub subImprimir(sender As Object, oPrint As PrintPageEventArgs)
        Try
            ' True when the page stopped before the list ended.
            Dim bEhPrimeiroDoFrame As Boolean = False
            Dim Y As Single = 0
            Dim X As Single = 0
            Dim CX As Integer = 0
            ' Extra offset added after continued text, so later entries start below where that
            ' text ended.
            Dim miCabecalhoY As Single = 0
            Dim miCabecalhoX As Single = 0
            ' True while the next visible entry must become the reference placed at miHeader.
            Dim bGambiarra As Boolean = True
            Dim miHeader As Single = 0
            Dim miHeaderDeslocamento As Single = 0  'Fornece a margem superior dos itens do frames principal deslocada pela altura dos componentes do cabecalho

            ' Orientation is applied from mbPaisagem on every page. OrdenaControles can turn it on
            ' while the list is built below, on the first page: each page takes its settings from
            ' the document's defaults before this event, so the change reaches the pages after it.
            CType(sender, PrintDocument).DefaultPageSettings.Landscape = mbPaisagem
            oPrint.PageSettings.Landscape = mbPaisagem
            moPrint = oPrint
            moSender = sender
            ' The printable box is the page bounds inset by 5 on every side.
            MargemEsquerda = oPrint.PageBounds.Left + 5
            MargemSuperior = oPrint.PageBounds.Top + 5
            MargemDireita = oPrint.PageBounds.Right - 5
            MargemInferior = oPrint.PageBounds.Bottom - 5

            ' The first page of a job is 1, because ImprimirFrames sets the counter to 0.
            miNumPag += 1

            If mbPrimeiroSubImprimir Then
                Dim asNomeframe As String = ""
                Dim oListaFrames As New List(Of Control)
                Dim oValor As Object
                mbPrimeiroSubImprimir = False
                ' Each string sets the label for the next control. AutoScrollPosition is reset
                ' through late binding so that child locations are read unscrolled. Controls
                ' without that property are skipped by the empty Catch.
                For Each oValor In moFramesOBJ
                    If TypeOf oValor Is String Then
                        asNomeframe = oValor
                    Else
                        Try
                            oValor.AutoScrollPosition = New Point(0, 0)
                        Catch ex As Exception

                        End Try
                        ' Each header or footer frame gets a list of its own. A later frame of the
                        ' same kind replaces the earlier list.
                        If asNomeframe.ToUpper.Contains("RODAP") Then
                            m_listaContolesRodape = funListaColecaoDeControles(moForm, oValor)
                        ElseIf asNomeframe.ToUpper.Contains("CABE") Then
                            m_listaContolesCabecalho = funListaColecaoDeControles(moForm, oValor)
                        Else
                            If m_lstTituloFrames.ContainsKey(oValor.Handle) = False Then
                                If asNomeframe <> "" Then
                                    m_lstTituloFrames.Add(oValor.Handle, asNomeframe)
                                Else
                                    m_lstTituloFrames.Add(oValor.Handle, oValor.Text)
                                End If
                            End If
                            oListaFrames.Add(oValor)
                        End If
                        asNomeframe = ""
                    End If
                Next
                ' All body frames are built in one call, so they share one frame numbering and
                ' stack downward in argument order.
                m_listaControles = funListaColecaoDeControles(moForm, oListaFrames.ToArray)
                moFrames = oListaFrames
            End If

            MargemFinal = ImprimeRodape()  'Imprime cabeçalho depois do rodape pois o cabeçalho pode acusar que o texto nao cabe na pagina

            ' A grid left unfinished comes first: header, then the rest of its rows. If it still
            ' does not finish, another page is requested. Otherwise the grid entry at miCont is
            ' done, so it is skipped and the body continues right below the grid.
            If mbImpDGV Then
                YAtual = ImprimeCabecalho()
                PrintDataGridView(moDGV)
                If mbImpDGV Then
                    oPrint.HasMorePages = True
                    Exit Sub
                Else
                    miCont += 1
                    miHeader = YAtual
                End If
            Else
                ' Without a pending grid, the body starts 20 below the header.
                miHeader = ImprimeCabecalho() + 20
            End If
            For iCont As Integer = miCont To m_listaControles.Count - 1
                Dim objImp As cObjImpressao = m_listaControles.GetByIndex(iCont)
                Dim oControle As Control = objImp.Controle
                If oControle.Visible Then
                    CX = objImp.NivelRecursivo
                    Y = objImp.Y
                    X = objImp.X
                    ' The first visible entry becomes the reference. The miNumPag terms in the
                    ' formula below cancel, leaving YAtual = miCabecalhoY + miHeader + (Y −
                    ' reference Y). Example: miHeader 120, reference Y 400 and entry Y 430 place
                    ' the entry at 150.
                    If bGambiarra Then
                        bGambiarra = False
                        miHeaderDeslocamento = Y - (miNumPag * (MargemFinal - miHeader))
                    End If
                    If YFrame > 0 Then
                        Y += YFrame
                    End If
                    YAtual = miCabecalhoY + (miHeader + (Y - (miNumPag * (MargemFinal - miHeader)))) - miHeaderDeslocamento
                    ' Stops before an entry whose first line would reach MargemFinal. miCont is
                    ' not advanced, so that entry opens the next page as its reference.
                    If YAtual + AlturaTexto(objImp.Text, objImp.Font) >= MargemFinal Then
                        bEhPrimeiroDoFrame = True
                        Exit For
                    End If
                    ' The entry carries text left over from the previous page. After it prints,
                    ' the next entry must take a fresh reference.
                    If objImp.ContinuaTexto Then
                        bGambiarra = True
                        objImp.ContinuaTexto = False
                    End If
                    PrintControls(objImp, oPrint)
                    ' Once continued text ends, miCabecalhoY becomes the distance it used below
                    ' miHeader, and the next entry starts where it ended. E.g. miHeader 120 with
                    ' text ending at 180 gives 60, so the next entry lands at 180. If the text
                    ' overflows again, the page stops and this entry resumes next page.
                    If objImp.ContinuaTexto Or bGambiarra Then
                        If Not objImp.ContinuaTexto Then
                            miCabecalhoY = miCabecalhoY + (YAtual - miHeader)
                        Else
                            bEhPrimeiroDoFrame = True
                            Exit For
                        End If
                    End If
                    ' A grid inside the body filled the page. miCont stays on it, so the next page
                    ' resumes its rows.
                    If mbImpDGV Then
                        oPrint.HasMorePages = True
                        Exit Sub
                    End If
                End If
                ' A titled PRFRAME pushes every later entry down by its banner height.
                If oControle.GetType.Name.ToUpper = "PRFRAME" AndAlso m_lstTituloFrames.ContainsKey(oControle.Handle) AndAlso m_lstTituloFrames.Item(oControle.Handle).Trim <> "" Then
                    YFrame = AlturaTexto(m_lstTituloFrames.Item(oControle.Handle), moFonteNegrito)
                End If
                ' miCont advances for every entry, visible or not, so it stays equal to iCont.
                ' PrintText relies on this when it writes overflow into m_listaControles(miCont).
                miCont += 1
            Next

            ' With every entry printed, progress resets so a new rendering of the document
            ' rebuilds the lists and starts from the first entry. Such a rendering happens, for
            ' example, when the preview's print button prints the document.
            If miCont = m_listaControles.Count Then
                miCont = 0
                miLinhaDGV = 0
                mbPrimeiroSubImprimir = True
            End If

            oPrint.HasMorePages = bEhPrimeiroDoFrame
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one entry at YAtual, with X shifted by the left margin. The control's type name
    ''' chooses how it is drawn, and unlisted types draw nothing.
    ''' </summary>
    Private Sub PrintControls(oObjImp As cObjImpressao, oPrint As PrintPageEventArgs)
        Try
            Dim iNivelRecursivo As Integer
            Dim oType As Type
            Dim oControle As Control
            Dim piX As Integer
            Dim psTexto As String
            Dim pfHeight As Single
            Dim oCheckBox As CheckBox
            Dim oPicture As PictureBox
            Dim oRectangle As Rectangle

            oControle = oObjImp.Controle
            piX = CInt(oObjImp.X + MargemEsquerda)
            iNivelRecursivo = oObjImp.NivelRecursivo
            psTexto = oObjImp.Text
            oType = oControle.GetType
            Select Case oType.Name.ToUpper
                Case "PRFRAME", "GROUPBOX", "TABPAGE"
                    ' A top-level frame takes its title from m_lstTituloFrames and draws it as a
                    ' full-width banner, except in the header and footer. A nested container draws
                    ' its text as a bold heading 3 units in.
                    If iNivelRecursivo = 0 Then
                        psTexto = m_lstTituloFrames.Item(oControle.Handle)
                    End If
                    If psTexto <> "" Then
                        If iNivelRecursivo = 0 Then
                            If Not oObjImp.CabecalhoRodape Then
                                PrintFrame(psTexto, oObjImp.Font)
                            End If
                        Else
                            piX = piX + 3
                            PrintText(psTexto, piX, 0, False, False, moFonteNegrito)
                        End If
                    End If
                Case "TEXTBOX", "LABEL", "COMBOBOX", "MASKEDTEXTBOX"
                    ' A width is passed only for truncated entries. 0 lets PrintText use the space
                    ' up to the right margin.
                    PrintText(psTexto, piX, IIf(oObjImp.Trucar, oObjImp.Width, 0), oObjImp.Trucar, oObjImp.MultiLine, oObjImp.Font)
                Case "CHECKBOX"
                    oCheckBox = oControle
                    ' The check box is a square with side equal to the text height minus 3, drawn
                    ' 2 below the line. Its text follows 3 units after the box.
                    pfHeight = AlturaTexto(psTexto, oObjImp.Font) - 3
                    PrintBox(piX, YAtual + 2, pfHeight, pfHeight, oCheckBox.Checked)
                    PrintText(psTexto, piX + pfHeight + 3, 0, False, False, oObjImp.Font)
                Case "DATAGRIDVIEW"
                    ' The row count restarts only when the grid name differs from the last one
                    ' drawn.
                    If sNomeDGV <> oControle.Name Then
                        sNomeDGV = oControle.Name
                        miLinhaDGV = 0
                    End If
                    PrintDataGridView(oControle)
                Case "PICTUREBOX"
                    oPicture = oControle
                    ' The image is stretched to the control's size.
                    oRectangle = New Rectangle(piX, YAtual, oPicture.Width, oPicture.Height)
                    moPrint.Graphics.DrawImage(oPicture.Image, oRectangle)
                Case "PRLISTA"
                    ' The list is drawn by CFunGen, which receives the current YAtual.
                    CFunGen.PrintDocument_BeginPrint(CType(oControle, prLista).dgv)
                    CFunGen.PrintDocument_PrintPage(oControle, oPrint, False, YAtual)
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the page header: the CFunGen block, the centred title, then the header frame's entries
    ''' placed relative to its first visible entry, closed by a rule. It returns the Y where the
    ''' body may begin.
    ''' </summary>
    Private Function ImprimeCabecalho() As Single
        Try
            Dim objImp As cObjImpressao
            Dim XControleCabecalho As Single = 0
            Dim YControleCabecalho As Single = 0
            Dim XFrameCabecalho As Integer = 0
            Dim bEhPrimeiroDoFrameCabecalho As Boolean = True
            Dim oControleCabecalho As Control
            Dim miHeaderRef As Single = 0
            Dim miHeader As Single = 0
            Dim iCont As Integer = 0

            ' CFunGen returns the Y where its block ends, and the title goes 5 below that.
            YAtual = CFunGen.ImpressaoCabecalho(moForm.Font, moPrint) + 5
            PrintText(msTitulo, AlinharCentro(msTitulo, moFonteCabecalho), 0, False, False, moFonteCabecalho)
            ' Header entries start 5 below the title's line. Without a header list this value is
            ' returned unchanged.
            miHeader = YAtual + 5
            If Not m_listaContolesCabecalho Is Nothing Then
                With m_listaContolesCabecalho
                    Do While iCont < .Count
                        objImp = .GetByIndex(iCont)
                        objImp.CabecalhoRodape = True
                        oControleCabecalho = objImp.Controle
                        If oControleCabecalho.Visible Then
                            XFrameCabecalho = objImp.NivelRecursivo
                            YControleCabecalho = objImp.Y
                            XControleCabecalho = objImp.X
                            ' As in the body, the miNumPag terms cancel: the first visible entry
                            ' sits at miHeader and the others at their offset from it.
                            If bEhPrimeiroDoFrameCabecalho Then
                                bEhPrimeiroDoFrameCabecalho = False
                                miHeaderRef = YControleCabecalho - (miNumPag * (MargemFinal - miHeader))
                            End If
                            If YFrame > 0 Then
                                YControleCabecalho += YFrame
                            End If
                            YAtual = miHeader + (YControleCabecalho - (miNumPag * (MargemFinal - miHeader))) - miHeaderRef
                            PrintControls(objImp, moPrint)
                        End If
                        iCont += 1
                    Loop
                    ' After the loop, YAtual moves one text height of the last entry plus 5 below
                    ' it. The rule is drawn there, and that Y is returned.
                    YAtual += AlturaTexto(objImp.Text, objImp.Font) + 5
                    PrintLine(MargemEsquerda, MargemDireita)
                End With
                miHeader = YAtual
            End If
            Return miHeader
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Draws the footer: a rule and an operator/date line at the bottom margin, then the footer
    ''' frame's entries above them if one was given. It returns the lowest Y usable by content,
    ''' which subImprimir stores in MargemFinal.
    ''' </summary>
    Private Function ImprimeRodape() As Single
        Try
            Dim XControleRodape As Single = 0
            Dim YControleRodape As Single = 0
            Dim XComponentRodape As Integer = 0
            Dim bEhPrimeiroDoComponentRodape As Boolean = True
            Dim miHeaderRef As Single = 0
            Dim miHeader As Single = 0

            Dim oControleRodape As Control
            Dim objImp As cObjImpressao
            Dim iCont As Integer = 0
            Dim sTextoOperador As String = CFunGen.InfoOperadorParaRodapes()

            ' One rule sits on the bottom margin, the text one line above it, and a second rule on
            ' the text's top edge.
            YAtual = MargemInferior
            PrintLine(MargemEsquerda, MargemDireita)
            YAtual = MargemInferior - AlturaTexto(sTextoOperador, moFonteNormal)
            PrintText(sTextoOperador, MargemEsquerda, 0, False, False, moFonteNormal)
            PrintText(msDataHora, AlinharDireita(msDataHora, moFonteNormal), 0, False, False, moFonteNormal)
            PrintLine(MargemEsquerda, MargemDireita)
            ' Two line heights ("XXX" height plus 2 each) are reserved above the text. Without a
            ' footer frame, this is the returned limit.
            YAtual = YAtual - ((AlturaTexto("XXX", moFonteNormal) + 2) * 2)
            miHeader = YAtual

            If Not m_listaContolesRodape Is Nothing Then
                ' Set now so that multi-line PrintText inside the footer stops at this limit.
                MargemFinal = miHeader
                With m_listaContolesRodape
                    ' The first pass draws the footer entries from the top margin only to measure
                    ' them. YAtual ends at the last entry's offset from the first, plus any
                    ' multi-line growth, and the limit is raised by that span.
                    YAtual = Me.MargemSuperior
                    Do While iCont < .Count
                        objImp = .GetByIndex(iCont)
                        objImp.CabecalhoRodape = True
                        oControleRodape = objImp.Controle
                        If oControleRodape.Visible Then
                            XComponentRodape = objImp.NivelRecursivo
                            YControleRodape = objImp.Y
                            XControleRodape = objImp.X
                            If bEhPrimeiroDoComponentRodape Then
                                bEhPrimeiroDoComponentRodape = False
                                miHeaderRef = YControleRodape - (miNumPag * (miHeader - Me.MargemSuperior))
                            End If
                            If YFrame > 0 Then
                                YControleRodape += YFrame
                            End If
                            YAtual = Me.MargemSuperior + (YControleRodape - (miNumPag * (miHeader - Me.MargemSuperior))) - miHeaderRef
                            PrintControls(objImp, moPrint)
                        End If
                        iCont += 1
                    Loop
                    miHeader -= YAtual - Me.MargemSuperior
                    ' A white rectangle covers the measuring drawing at the top of the page, plus
                    ' 100 below it. The header is drawn over this area afterwards.
                    moPrint.Graphics.FillRectangle(Brushes.White, Me.MargemEsquerda, Me.MargemSuperior, 1 + (MargemDireita - MargemEsquerda), 100 + (YAtual - Me.MargemSuperior))
                    iCont = 0
                    bEhPrimeiroDoComponentRodape = True
                    ' The second pass places each entry at the lowered limit plus 5 plus its own
                    ' Y: a limit of 1000 and Y 15 give 1020. The rule, and the returned value, go
                    ' at the limit plus the first entry's Y plus the height of "AA" plus 5.
                    Do While iCont < .Count
                        objImp = .GetByIndex(iCont)
                        objImp.CabecalhoRodape = True
                        oControleRodape = objImp.Controle
                        If oControleRodape.Visible Then
                            XComponentRodape = objImp.NivelRecursivo
                            YControleRodape = objImp.Y
                            XControleRodape = objImp.X
                            If bEhPrimeiroDoComponentRodape Then
                                bEhPrimeiroDoComponentRodape = False
                                miHeaderRef = YControleRodape + AlturaTexto("AA", objImp.Font)
                                miHeader += miHeaderRef + 5
                            End If
                            YAtual = miHeader + YControleRodape - miHeaderRef
                            PrintControls(objImp, moPrint)
                        End If
                        iCont += 1
                    Loop
                    YAtual = miHeader
                    PrintLine(MargemEsquerda, MargemDireita)
                End With
            End If
            Return miHeader
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Draws a full-width box one text height plus 2 tall, with the bold title 5 units in. YAtual
    ''' then moves below the box.
    ''' </summary>
    Private Sub PrintFrame(sTexto As String, oFonte As Font)
        Try
            PrintBox(MargemEsquerda, YAtual, MargemDireita - MargemEsquerda, AlturaTexto(sTexto, moFonteNegrito) + 2, False)
            YAtual += 1
            moPrint.Graphics.DrawString(sTexto, moFonteNegrito, Brushes.Black, MargemEsquerda + 5, YAtual, New StringFormat())
            YAtual += AlturaTexto(sTexto, moFonteNegrito)
            YAtual += 1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws text at (iX, YAtual), where an iLargura of 0 means up to the right margin. Multi-line
    ''' text is wrapped and advances YAtual line by line. Single-line text is shortened with "..."
    ''' when it is too wide and leaves YAtual unchanged.
    ''' </summary>
    Private Sub PrintText(sTexto As String, iX As Single, iLargura As Single, bTruncar As Boolean, bMultiLine As Boolean, oFonte As Font)
        Try
            Dim iLenPrint As Single = 0
            Dim objAuxImp As cObjImpressao

            If iLargura = 0 Then iLargura = MargemDireita - iX
            If bMultiLine Then
                Dim iLen As Integer = 0
                Dim iLenMax As Integer = 0
                If Not bTruncar Then
                    ' The width of "i" gives the most characters a line may take, and each line is
                    ' then shortened until it fits the width. Text is not split at word breaks.
                    ' Example: 300 units with "i" 4 wide allows up to 75 characters.
                    iLen = CInt(Math.Ceiling((MargemDireita - iX) / LarguraTexto("i", oFonte)))
                Else
                    iLen = CInt(Math.Ceiling(iLargura / LarguraTexto("i", oFonte)))
                End If
                iLenMax = iLen
                Do While sTexto.Length > 0
                    iLen = iLenMax
                    If iLen > sTexto.Length Then
                        iLen = sTexto.Length
                    End If
                    ' The iLen > 1 guard keeps at least one character per line, so the loop always
                    ' makes progress.
                    Do While iLen > 1 AndAlso LarguraTexto(sTexto.Substring(0, iLen), oFonte) > If(bTruncar, iLargura, MargemDireita - iX)
                        iLen -= 1
                    Loop
                    moPrint.Graphics.DrawString(sTexto.Substring(0, iLen), oFonte, Brushes.Black, iX, YAtual, New StringFormat())
                    iLenPrint = AlturaTexto(sTexto.Substring(0, iLen), oFonte)
                    YAtual += iLenPrint
                    sTexto = sTexto.Substring(iLen)
                    ' If text remains and another line would reach MargemFinal, the remainder, the
                    ' current Y and ContinuaTexto are stored on m_listaControles(miCont) for
                    ' subImprimir to resume on the next page. When there is no list or miCont is
                    ' past its end, printing continues past the limit.
                    If sTexto <> "" And YAtual + AlturaTexto("XX", oFonte) >= MargemFinal Then
                        If Not m_listaControles Is Nothing AndAlso miCont < m_listaControles.Count Then
                            objAuxImp = m_listaControles.GetByIndex(miCont)
                            objAuxImp.Text = sTexto
                            objAuxImp.Y = YAtual
                            objAuxImp.ContinuaTexto = True
                            objAuxImp = Nothing
                            Exit Sub
                        End If
                    End If
                Loop
            Else
                If Not bTruncar Then
                    ' Each round keeps Length − 4 characters and adds "..." again, so one
                    ' character of text goes per round, e.g. "abcdef..." becomes "abcde...". It
                    ' stops at one character plus the ellipsis, even if that is still too wide.
                    If iX + LarguraTexto(sTexto, oFonte) > MargemDireita Then
                        sTexto += "..."
                        While iX + LarguraTexto(sTexto, oFonte) > MargemDireita
                            Dim iLenTruncar As Integer = sTexto.Length - 4
                            If iLenTruncar < 1 Then iLenTruncar = 1
                            sTexto = sTexto.Substring(0, iLenTruncar) + "..."
                            If iLenTruncar = 1 Then
                                Exit While
                            End If
                        End While
                    End If
                Else
                    ' The same shortening as above, measured against the given width instead of
                    ' the right margin.
                    If LarguraTexto(sTexto, oFonte) > iLargura Then
                        sTexto += "..."
                        While LarguraTexto(sTexto, oFonte) > iLargura
                            Dim iLenTruncar As Integer = sTexto.Length - 4
                            If iLenTruncar < 1 Then iLenTruncar = 1
                            sTexto = sTexto.Substring(0, iLenTruncar) + "..."
                            If iLenTruncar = 1 Then
                                Exit While
                            End If
                        End While
                    End If
                End If
                moPrint.Graphics.DrawString(sTexto, oFonte, Brushes.Black, iX, YAtual, New StringFormat())
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws grid headers and cells with the same one-character-per-round ellipsis, but with no
    ''' one-character floor.
    ''' </summary>
    Private Sub PrintCell(sTexto As String, iX As Single, oFonte As Font)
        Try
            If iX + LarguraTexto(sTexto, oFonte) > MargemDireita Then
                sTexto += "..."
                While iX + LarguraTexto(sTexto, oFonte) > MargemDireita
                    sTexto = sTexto.Substring(0, sTexto.Length - 4) + "..."
                End While
            End If
            moPrint.Graphics.DrawString(sTexto, oFonte, Brushes.Black, iX, YAtual, New StringFormat())
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Function AlinharCentro(sTexto As String, oFonte As Font) As Single
        Try
            ' Example: margins 5 and 822 with text 200 wide give 5 + 408.5 − 100 = 313.5.
            Return MargemEsquerda + (((MargemDireita - MargemEsquerda) / 2) - (LarguraTexto(sTexto, oFonte) / 2))
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Function AlinharDireita(sTexto As String, oFonte As Font) As Single
        Try
            ' Leaves 2 units between the text's end and the right margin.
            Return MargemDireita - (LarguraTexto(sTexto, oFonte) + 2)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Function AlturaTexto(sTexto As String, oFonte As Font) As Single
        Try
            ' Measured with the current page's Graphics through MeasureString.
            Return moPrint.Graphics.MeasureString(sTexto, oFonte).Height
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Function LarguraTexto(sTexto As String, oFonte As Font) As Single
        Try
            Return moPrint.Graphics.MeasureString(sTexto, oFonte).Width
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub PrintLine(X1 As Single, X2 As Single)
        Try
            ' A horizontal rule drawn at the current YAtual.
            moPrint.Graphics.DrawLine(CanetaDaImpressora, X1, YAtual, X2, YAtual)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrintBox(X1 As Single, Y1 As Single, iWidth As Single, iHeight As Single, bChecado As Boolean)
        Try
            Dim oRectangle As Rectangle
            ' CInt rounds the coordinates to whole units. For checked boxes, the diagonals are
            ' shortened by 1 so the cross ends on the border.
            oRectangle = New Rectangle(CInt(X1), CInt(Y1), CInt(iWidth), CInt(iHeight))
            moPrint.Graphics.DrawRectangle(CanetaDaImpressora, oRectangle)
            If bChecado Then
                iWidth -= 1
                iHeight -= 1
                moPrint.Graphics.DrawLine(CanetaDaImpressora, X1, Y1, X1 + iWidth, Y1 + iHeight)
                moPrint.Graphics.DrawLine(CanetaDaImpressora, X1 + iWidth, Y1, X1, Y1 + iHeight)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Prints grid rows from miLinhaDGV, repeating the column header on each call. It leaves
    ''' mbImpDGV True when the page fills and sets it False once every row is printed.
    ''' </summary>
    Private Sub PrintDataGridView(DGV As DataGridView)
        Try
            Dim Linha As String = ""
            Dim iAlturaMaxima As Integer = 1
            Dim iContLocaliza As Integer = 0
            Dim LinhasCabecalho As List(Of ItemDataGrid)
            Dim objDGVItem As ItemDataGrid
            Dim bHachura As Boolean = False
            Dim iAlturaCaixa As Single

            mbImpDGV = True
            moDGV = DGV
            LinhasCabecalho = PrintCabecalhoDataGridView()
            Do While miLinhaDGV < DGV.RowCount
                iAlturaMaxima = 1
                ' Shading applies only when the header wrapped, which the last item's Hachura
                ' records. Odd rows then get a gray band across the page, as tall as the header's
                ' line count times a line height.
                If LinhasCabecalho.Item(LinhasCabecalho.Count - 1).Hachura Then
                    bHachura = Not ((miLinhaDGV Mod 2) = 0)
                End If
                For iContLocaliza = 0 To LinhasCabecalho.Count - 1
                    ' Checked before every column: if the whole row no longer fits, return.
                    ' miLinhaDGV is unchanged, so the full row reprints on the next page.
                    If YAtual + (AlturaTexto(LinhasCabecalho.Item(LinhasCabecalho.Count - 1).Texto, DGV.Font) * LinhasCabecalho.Item(LinhasCabecalho.Count - 1).Linha) > MargemFinal Then
                        Exit Sub
                    End If
                    objDGVItem = LinhasCabecalho.Item(iContLocaliza)
                    If bHachura Then
                        moPrint.Graphics.FillRectangle(Brushes.LightGray, New Rectangle(CInt(MargemEsquerda), CInt(YAtual), CInt(MargemDireita - MargemEsquerda), CInt(LinhasCabecalho.Item(LinhasCabecalho.Count - 1).Linha * AlturaTexto(objDGVItem.Texto, DGV.Font))))
                        bHachura = False
                    End If
                    ' A column on a later header line moves YAtual down one line first.
                    If iAlturaMaxima < objDGVItem.Linha Then
                        iAlturaMaxima = objDGVItem.Linha
                        YAtual += AlturaTexto(objDGVItem.Texto, DGV.Font)
                        If YAtual >= MargemFinal Then
                            Exit Sub
                        End If
                    End If
                    ' A DBNull value prints as empty text. Any other value is converted implicitly
                    ' to String.
                    If IsDBNull(moDGV(objDGVItem.IndiceColuna, miLinhaDGV).Value) Then
                        Linha = ""
                    Else
                        Linha = moDGV(objDGVItem.IndiceColuna, miLinhaDGV).Value
                    End If

                    ' Only text, combo and check-box cell types are drawn.
                    Select Case objDGVItem.TipoColuna
                        Case "DATAGRIDVIEWTEXTBOXCELL", "DATAGRIDVIEWCOMBOBOXCELL"
                            PrintCell(Linha, objDGVItem.X, DGV.Font)
                        Case "DATAGRIDVIEWCHECKBOXCELL"
                            Dim iHeightCheckBox As Single
                            iHeightCheckBox = AlturaTexto("XXX", DGV.Font) - 3
                            ' The box is crossed when the value is not null and converts to True.
                            PrintBox(objDGVItem.X + 3, YAtual + 2, iHeightCheckBox, iHeightCheckBox, Not IsDBNull(DGV(objDGVItem.IndiceColuna, miLinhaDGV).Value) AndAlso DGV(objDGVItem.IndiceColuna, miLinhaDGV).Value)
                    End Select
                Next
                ' The row advances by the height of its last cell's text.
                YAtual += AlturaTexto(Linha, DGV.Font)
                miLinhaDGV += 1
                ' Returns when the page is full and rows remain. After the last row the loop ends
                ' and the flag is cleared.
                If YAtual >= MargemFinal AndAlso miLinhaDGV < DGV.RowCount Then
                    Exit Sub
                End If
            Loop
            mbImpDGV = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lays out the visible columns left to right, each taking its width plus 10, the same sum
    ''' OrdenaControles uses to pick landscape. It wraps to a new header line at the right margin.
    ''' Example: margins 5 and 822 with three 300-wide columns put them at 5 and 315, then the third
    ''' wraps to 5.
    ''' </summary>
    Private Function PrintCabecalhoDataGridView() As List(Of ItemDataGrid)
        Try
            Dim oItem As ItemDataGrid
            Dim iX As Integer = CInt(MargemEsquerda)
            Dim iLinha As Integer = 1
            Dim lstColunas As New List(Of ItemDataGrid)
            Dim oFonte As New Font(moDGV.Font.Name, moDGV.Font.Size, FontStyle.Bold)
            Dim bCorLinhaCabecalho As Boolean = False
            Dim oColumn As DataGridViewColumn

            For iCont As Integer = 0 To moDGV.ColumnCount - 1
                oColumn = moDGV.Columns(iCont)
                If oColumn.Visible Then
                    oItem = New ItemDataGrid
                    ' The iCont > 0 check keeps column 0 on the first header line.
                    If iX + oColumn.Width > MargemDireita And iCont > 0 Then
                        iLinha += 1
                        iX = CInt(MargemEsquerda)
                        YAtual += AlturaTexto(oColumn.HeaderText, oFonte)
                        bCorLinhaCabecalho = True
                    End If
                    oItem.Linha = iLinha
                    oItem.X = iX
                    iX = CInt(iX + (oColumn.Width + 10))
                    oItem.IndiceColuna = iCont
                    oItem.Texto = oColumn.HeaderText
                    oItem.TipoColuna = oColumn.CellType.Name.ToUpper
                    ' Hachura is True for every column from the first wrap on. So the last item
                    ' shows whether the header wrapped at all.
                    oItem.Hachura = bCorLinhaCabecalho
                    lstColunas.Add(oItem)
                    PrintCell(oItem.Texto, oItem.X, oFonte)
                End If
            Next

            ' After the columns, YAtual moves one header line down, a rule is drawn, and 2 units
            ' are added before the rows.
            YAtual += AlturaTexto(oItem.Texto, oFonte)
            PrintLine(MargemEsquerda, MargemDireita)
            YAtual += 2

            Return lstColunas
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Passing True starts every job in landscape.
    ''' </summary>
    Public Sub New(Optional bPaisagemDefault As Boolean = False)
        If bPaisagemDefault Then
            mbPaisagem = True
        End If
    End Sub

    ''' <summary>
    ''' One printable entry: the control, its page position and size, its text and font, and layout
    ''' flags. The layout and print steps above update these values in place.
    ''' </summary>
    Private Class cObjImpressao
        Private moControle As Control = Nothing
        Private msText As String = ""
        Private mY As Single = 0
        Private mX As Single = 0
        Private mWidth As Single = 0
        ''' <summary>
        ''' Height is kept as a String and converted implicitly whenever arithmetic uses it.
        ''' </summary>
        Private mHeight As String = 0
        ''' <summary>
        ''' The default font, used when Font is never set, as with the frame entries from
        ''' funListaColecaoDeControles.
        ''' </summary>
        Private moFont As Font = New Font("Microsoft Sans Serif", 8.0!, FontStyle.Regular, GraphicsUnit.Point)
        Private mbMultiLine As Boolean = False
        ''' <summary>
        ''' When True, the text is cut to Width and ended with "...".
        ''' </summary>
        Private mbTrucar As Boolean = False
        Private mbEhFramePrincipal As Boolean = False
        ''' <summary>
        ''' 0 for a top-level frame, which draws a banner. Named containers are one level above
        ''' their children.
        ''' </summary>
        Private miNivelRecursivo As Integer = 0
        ''' <summary>
        ''' Set while drawing the header or footer. It suppresses the frame banner.
        ''' </summary>
        Private mbCabecalhoRodape As Boolean = False

        Public Property Controle() As Control
            Get
                Return moControle
            End Get
            Set(value As Control)
                moControle = value
            End Set
        End Property

        ''' <summary>
        ''' Set by PrintText when multi-line text overflows the page. Text and Y then hold the
        ''' remainder.
        ''' </summary>
        Private mbContinuaTexto As Boolean = False

        Public Property Text() As String
            Get
                Return msText
            End Get
            Set(value As String)
                msText = value
            End Set
        End Property

        Public Property Y() As Single
            Get
                Return mY
            End Get
            Set(value As Single)
                mY = value
            End Set
        End Property

        Public Property X() As Single
            Get
                Return mX
            End Get
            Set(value As Single)
                mX = value
            End Set
        End Property

        Public Property Width() As Single
            Get
                Return mWidth
            End Get
            Set(value As Single)
                mWidth = value
            End Set
        End Property

        Public Property Height() As String
            Get
                Return mHeight
            End Get
            Set(value As String)
                mHeight = value
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return moFont
            End Get
            Set(value As Font)
                moFont = value
            End Set
        End Property

        Public Property MultiLine() As Boolean
            Get
                Return mbMultiLine
            End Get
            Set(value As Boolean)
                mbMultiLine = value
            End Set
        End Property

        Public Property Trucar() As Boolean
            Get
                Return mbTrucar
            End Get
            Set(value As Boolean)
                mbTrucar = value
            End Set
        End Property

        Public Property EhFramePrincipal() As Boolean
            Get
                Return mbEhFramePrincipal
            End Get
            Set(value As Boolean)
                mbEhFramePrincipal = value
            End Set
        End Property

        Public Property NivelRecursivo() As Integer
            Get
                Return miNivelRecursivo
            End Get
            Set(value As Integer)
                miNivelRecursivo = value
            End Set
        End Property

        Public Property CabecalhoRodape() As Boolean
            Get
                Return mbCabecalhoRodape
            End Get
            Set(value As Boolean)
                mbCabecalhoRodape = value
            End Set
        End Property

        Public Property ContinuaTexto() As Boolean
            Get
                Return mbContinuaTexto
            End Get
            Set(value As Boolean)
                mbContinuaTexto = value
            End Set
        End Property
    End Class

End Class
