' Shows the photos attached to an auto record one at a time in a picture box, with back and
' forward buttons. Carrega takes the counts and image list from the record, resets the shared
' index to the first photo and calls MontaControles. Each button click moves that index and calls
' MontaControles again, which resets the labels and buttons and loads the current photo. Photos
' with no content are fetched from the web service on first view and cached in the list. Each
' photo is decoded through a temporary file that is removed after loading.
Imports PRInfraStr.Util
Imports PRInfraStr.Util.Forms


Public Class PrImagem

    Private qtdFoto As Int16
    ''' <summary>
    ''' Photos from this index up to qtdFoto are not loaded; they show a fixed resource image
    ''' instead.
    ''' </summary>
    Private qtdFotoReceb As Int16
    Private numFotoAtual As Int16
    Private listaImagem() As SitTalonarioWS.sitTemImagemED

    Private mTalonarioRN As SitTalonarioWS.TalonarioSoapClient
    ''' <summary>
    ''' The bitmap currently shown, kept so that MontaControles can dispose it before loading the
    ''' next one.
    ''' </summary>
    Private mImagemAtual As Bitmap

    Public Sub Carrega(ByVal autoED As SitTalonarioWS.autoED)

        ' MontaControles later uses this client to fetch missing images, so Carrega must run
        ' before any navigation.
        mTalonarioRN = Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient))

        Me.pcbImagem.Image = Nothing

        qtdFoto = autoED.qtdImagem
        qtdFotoReceb = autoED.qtdImagemReceb
        listaImagem = autoED.listaImagem
        numFotoAtual = 0

        Call MontaControles()

    End Sub

    Private Sub MontaControles()
        lblQtd.Text = qtdFoto
        lblNum.Text = numFotoAtual + 1

        ' With qtdFoto 3, index 0 disables back, index 2 disables forward and index 1 leaves both
        ' enabled; with one photo or none, both stay disabled.
        If qtdFoto > 1 Then
            btnVoltaFoto.Enabled = True
            btnAvancaFoto.Enabled = True
        Else
            btnVoltaFoto.Enabled = False
            btnAvancaFoto.Enabled = False
        End If

        If numFotoAtual = 0 Then
            btnVoltaFoto.Enabled = False
        ElseIf numFotoAtual + 1 = qtdFoto Then
            btnAvancaFoto.Enabled = False
        End If

        ' Callers clear the picture box first, so the previous copy is no longer displayed.
        If mImagemAtual IsNot Nothing Then
            mImagemAtual.Dispose()
            mImagemAtual = Nothing
        End If

        If numFotoAtual >= qtdFotoReceb Then
            Me.pcbImagem.Image = My.Resources.imagem_enviada
        Else

            ' The first view of an entry without content fetches the full record and stores it
            ' back in the array, so later visits skip the call. A Nothing reply throws, and the
            ' click handlers report it.
            If listaImagem(numFotoAtual).imagemBase64 Is Nothing Then
                Dim img As SitTalonarioWS.sitTemImagemED = mTalonarioRN.consultaImagem(listaImagem(numFotoAtual))
                If img Is Nothing Then
                    Throw New Exception("Imagem não encontrada")
                End If
                listaImagem(numFotoAtual) = img
            End If

            ' carrega imagem anexada
            Dim fileName As String = MontaCaminhoTemporario(listaImagem(numFotoAtual).nomeImagem)
            ' Removes any leftover file with the same name, so the decode writes a fresh copy.
            If IO.File.Exists(fileName) Then IO.File.Delete(fileName)

            ' If the conversion fails, nothing is assigned and the box stays empty.
            If FunGen.ConvertFileFromBase64(listaImagem(numFotoAtual).imagemBase64, fileName) Then
                ' cria uma nova imagem a fim de que o arquivo fileName possa ser deletado
                Dim img As Image = System.Drawing.Image.FromFile(fileName)
                Dim img2 As New Bitmap(img)
                img.Dispose()
                Me.pcbImagem.Image = img2
                mImagemAtual = img2

                ' deleta o arquivo temporario
                If IO.File.Exists(fileName) Then IO.File.Delete(fileName)
            End If
       End If
    End Sub

    ''' <summary>
    ''' Rejects any name that would not land directly inside the temp folder. With base C:\Tmp\,
    ''' a.jpg passes. ..\a.jpg resolves outside the folder and fails the prefix check. sub\a.jpg
    ''' leaves a separator after the base and fails. An empty name resolves to the base itself and
    ''' fails the length check. An empty base is treated as the current directory.
    ''' </summary>
    Private Shared Function MontaCaminhoTemporario(ByVal nomeArquivo As String) As String
        Dim pastaBase As String = PRInfraStr.Util.Paths.CaminhoTemporarios()
        Dim caminho As String = pastaBase & nomeArquivo
        Dim baseCompleta As String = IO.Path.GetFullPath(If(String.IsNullOrEmpty(pastaBase), "." & IO.Path.DirectorySeparatorChar, pastaBase))
        Dim caminhoCompleto As String = IO.Path.GetFullPath(caminho)
        Dim separadores As Char() = New Char() {IO.Path.DirectorySeparatorChar, IO.Path.AltDirectorySeparatorChar}
        If Not caminhoCompleto.StartsWith(baseCompleta, StringComparison.OrdinalIgnoreCase) _
            OrElse caminhoCompleto.Length = baseCompleta.Length _
            OrElse caminhoCompleto.IndexOfAny(separadores, baseCompleta.Length) >= 0 Then
            Throw New Exception("Nome de imagem inválido")
        End If
        Return caminho
    End Function

    Private Sub btnAvancaFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvancaFoto.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Me.pcbImagem.Image = Nothing
            ' The button enabling in MontaControles keeps this index between 0 and qtdFoto - 1.
            numFotoAtual += 1
            Call MontaControles()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' The cursor is reset here as well, because the exception skips the reset in the Try
            ' block.
            Me.Cursor = Cursors.Default
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnVoltaFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoltaFoto.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Me.pcbImagem.Image = Nothing
            numFotoAtual -= 1
            Call MontaControles()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Call FunGen.TrataErro(ex)
        End Try

    End Sub

End Class
