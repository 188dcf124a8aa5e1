' Provides shared helpers for a Windows Forms application: keystroke filtering by field type,
' error and warning dialogs, paged printing of a DataGridView, INI file access, Base64 file
' conversion and icon building. Many members forward to a late-bound COM helper that is created on
' first use and shared by all instances. Printing runs on shared state: PrintDocument_BeginPrint
' must run before the first PrintPage call to reset the page number, row position and total column
' width. Each later PrintPage call draws one page, resumes from the shared row position and sets
' HasMorePages while rows remain. The header routines set the cursor and page-number position that
' the row loop and the footer then read.
Imports System.IO

Public Class CFunGen
    ''' <summary>
    ''' Cached late-bound COM helper shared by all instances; pFunGen creates it once and every
    ''' forwarding member reuses it.
    ''' </summary>
    Private Shared moFunGen As Object
    ''' <summary>
    ''' Title for this instance's dialogs; set by SetaTituloAvisos and read by the instance
    ''' TrataErro and by Aviso.
    ''' </summary>
    Private msTituloJanelas As String
    ''' <summary>
    ''' Frees the native icon handle made by Bitmap.GetHicon in MakeIcon; it is declared from
    ''' user32, so MakeIcon calls it only on Windows.
    ''' </summary>
    Private Declare Function DestroyIcon Lib "user32" (ByVal hIcon As IntPtr) As Boolean
    ''' <summary>
    ''' Parameter bundle for ValidaCaractere, which changes Caracter in place (uppercasing, accent
    ''' removal, '.' to ','), so a caller holding the object sees the altered character.
    ''' VlrMaxTamanho, VlrMaxDecimais and PosicaoCursor are read only in the NumericoComDecimais
    ''' case.
    ''' </summary>
    Friend Class ValidaCaractereED
        Public Caracter As String
        Public Texto As String
        Public SomenteMaiusculas As Boolean
        Public AceitaAcentos As Boolean
        Public UsarAceitosNaoAceitos As Boolean
        Public TabelaNaoAceitos As String
        Public TabelaAceitos As String
        Public ComMascara As Boolean
        Public VlrMaxTamanho As Short
        Public VlrMaxDecimais As Short
        Public PosicaoCursor As Short
        Public Tipo As enTipo
    End Class

    ''' <summary>
    ''' Field kinds for ValidaCaractere: values 0 to 6 are generic rules, and from 10 up the numeric
    ''' vehicle kinds accept digits only while the others go through the tables in
    ''' ValidaCaracterTipo.
    ''' </summary>
    Public Enum enTipo
        Alfanumerico = 0
        Numerico = 1
        NumericoComDecimais = 2
        Alfabetico = 3
        AlfabeticoComEspacos = 4
        AlfabeticoComNumeros = 5
        SomenteTabelaAceitos = 6

        VeiculoNroRENAVAM = 10
        VeiculoNroMotor = 11
        VeiculoNroCaixaCambio = 12
        VeiculoAnoFabricacao = 13
        VeiculoAnoModelo = 14
        VeiculoCilindradas = 15
        VeiculoPotencia = 16
        VeiculoMarca = 17
        VeiculoNroEixos = 18
        VeiculoLotacao = 19
        VeiculoNroCRV = 20
        VeiculoNroProcesso = 21
        VeiculoRTB = 22
        NomePessoa = 30
        CampoObservacao = 31
    End Enum

    ''' <summary>
    ''' Reuses the current global message title, so building any instance creates the COM helper
    ''' through pFunGen and gives it that title.
    ''' </summary>
    Public Sub New()
        SetaTituloAvisos(Module1.gsTituloMensagens)
    End Sub

    ''' <summary>
    ''' Sets the global title first, so the shared TrataErro, which reads that global, shows the
    ''' same title as this instance.
    ''' </summary>
    Public Sub New(ByVal sTituloMensagens As String)
        Module1.gsTituloMensagens = sTituloMensagens
        SetaTituloAvisos(sTituloMensagens)
    End Sub

    ''' <summary>
    ''' Creates the COM object from its ProgID on first access and returns that same instance on
    ''' every later access.
    ''' </summary>
    Private Shared ReadOnly Property pFunGen() As Object
        Get
            If moFunGen Is Nothing Then
                moFunGen = CreateObject("OBVETRA.CFUNGEN")
            End If
            Return moFunGen
        End Get
    End Property

    ''' <summary>
    ''' Exposes the COM helper's session object; InfoOperadorParaRodapes treats Nothing here as no
    ''' logged-in user.
    ''' </summary>
    Public Shared ReadOnly Property pSysComInterno() As ObveTra.CSysCom
        Get
            Return pFunGen.pSysComInterno
        End Get
    End Property

    ''' <summary>
    ''' Picks one of three frmAlertError constructors: an alert-type D1Exception passes only its
    ''' message, any other D1Exception passes message and exception, and any other exception passes
    ''' the exception alone. The title falls back to a fixed warning text when the global title is
    ''' empty.
    ''' </summary>
    Public Shared Sub TrataErro(ByRef ex As Exception)
        Dim frm As frmAlertError

        If TypeOf ex Is D1Exception Then
            If CType(ex, D1Exception).TipoMensagem = D1Exception.enumTipoMensagem.MsgAlerta Then
                frm = New frmAlertError(IIf(gsTituloMensagens = "", "ATENÇÃO!", gsTituloMensagens), ex.Message.ToString)
            Else
                frm = New frmAlertError(IIf(gsTituloMensagens = "", "ATENÇÃO!", gsTituloMensagens), ex.Message.ToString, ex)
            End If
        Else
            frm = New frmAlertError(IIf(gsTituloMensagens = "", "ATENÇÃO!", gsTituloMensagens), ex)
        End If

    End Sub

    ''' <summary>
    ''' Reports an error for routine sRotina; when oErro is Nothing or not an Exception it reads
    ''' number, description and source from the VB Err object, so it must be called while Err still
    ''' holds that error. A failure while building the form goes to the shared overload.
    ''' </summary>
    Public Sub TrataErro(ByVal sRotina As String, Optional ByRef oErro As Object = Nothing)
        Try
            Dim frm As frmAlertError
            If oErro Is Nothing Then
                frm = New frmAlertError(Me.msTituloJanelas, sRotina, Err.Number, Err.Description, Err.Source)
            ElseIf TypeOf oErro Is System.Exception Then
                frm = New frmAlertError(Me.msTituloJanelas, sRotina, oErro)
            Else
                frm = New frmAlertError(Me.msTituloJanelas, sRotina, Err.Number, Err.Description, Err.Source)
            End If
        Catch exp As Exception
            TrataErro(exp)
        End Try
    End Sub

    'Esta funcao eh usado para criticar os caracteres digitados em um TextBox.
    Friend Shared Function ValidaCaractere(ByVal objValid As ValidaCaractereED) As String
        ' Filters run in this order: case and accent changes, the accept and reject tables, the
        ' mask shortcut, then the per-type rule. An empty string means the key is refused;
        ' otherwise the possibly changed character comes back. Any failure is rethrown wrapped.
        Try
            With objValid
                ' Uppercasing happens before the tables are checked, so with SomenteMaiusculas set
                ' the tables must list the uppercase form.
                If .SomenteMaiusculas Then
                    .Caracter = .Caracter.ToUpper()
                End If
                'Retirando acentuacao
                If .AceitaAcentos = False Then
                    ' Accent removal also runs before the table checks, so an accented table entry
                    ' never matches when AceitaAcentos is False.
                    .Caracter = CChar(TiraAcento(.Caracter))
                End If
                ' The tables apply only with UsarAceitosNaoAceitos set; a table that is blank
                ' after trimming is ignored, the reject table is checked first, and a non-blank
                ' accept table then refuses every character it does not hold.
                If .UsarAceitosNaoAceitos Then
                    'Especificando um aceito...
                    If .TabelaNaoAceitos.Trim.Length > 0 Then
                        If .TabelaNaoAceitos.Contains(.Caracter) Then
                            Return ""
                        End If
                    End If
                    If .TabelaAceitos.Trim.Length > 0 Then
                        If Not .TabelaAceitos.Contains(.Caracter) Then
                            Return ""
                        End If
                    End If
                End If
                ' With a mask the character passes unchanged once the table checks are done; the
                ' per-type rules run only without a mask.
                If Not .ComMascara Then
                    Select Case .Tipo
                        Case enTipo.Numerico
                            If "0123456789".Contains(.Caracter) Then
                                Return .Caracter
                            End If
                        ' Decimal input uses ',' as separator: a typed '.' becomes ',', and a
                        ' second ',' is refused.
                        Case enTipo.NumericoComDecimais
                            If .Caracter.Equals(".") Then
                                .Caracter = ","
                            End If
                            If .Caracter.Equals(",") And .Texto.Contains(",") Then
                                Return ""
                            End If
                            'se informou o tamanho maximo como primeiro caracter, nao sai da verificacao...
                            If .VlrMaxTamanho > 0 Then
                                ' Counts the digits already typed, separators excluded: with
                                ' VlrMaxTamanho 5 and Texto "12,345" there are 5 digits, so every
                                ' further key, the comma included, is refused.
                                If .Texto.Replace(",", "").Replace(".", "").Length >= .VlrMaxTamanho Then
                                    Return ""
                                End If
                            End If

                            ' Swaps separators so the decimal comma becomes '.' and any '.'
                            ' becomes a space, then splits on '.'. Example: Texto "12,34",
                            ' VlrMaxDecimais 2, PosicaoCursor 4 gives "12.34" with the separator
                            ' at 2; the cursor is past it and "34" already has 2 characters, so
                            ' the key is refused, while with the cursor at 1 it passes. The
                            ' nine-argument overload leaves these fields at 0, which skips this
                            ' check and the size check.
                            If .VlrMaxDecimais > 0 Then
                                Dim strTextoTemp As String = .Texto.Replace(".", " ").Replace(",", ".")
                                If strTextoTemp.Contains(".") Then
                                    If .PosicaoCursor > strTextoTemp.IndexOf(".") Then
                                        Dim aTexto() As String = strTextoTemp.Split("."c)
                                        If aTexto(1).Length >= .VlrMaxDecimais Then
                                            'nao deixa digitar as dezenas
                                            Return ""
                                        End If
                                    End If
                                End If
                            End If
                            ' Only digits and the decimal comma get through; any other key falls
                            ' out of the Select to the final empty return.
                            If "0123456789".Contains(.Caracter) Or .Caracter.Equals(",") Then
                                Return .Caracter
                            End If
                        ' Alfabetico and AlfabeticoComEspacos accept the same plain and accented
                        ' letters in either case; the flag passed only decides whether extra
                        ' characters are looked at, and none are given here.
                        Case enTipo.Alfabetico
                            If TestaAlfabetico(.Caracter, .UsarAceitosNaoAceitos) Then
                                Return .Caracter
                            End If
                        ' Space(1) is one space, accepted before the letter test.
                        Case enTipo.AlfabeticoComEspacos
                            If .Caracter = Space(1) Then
                                Return .Caracter
                            End If
                            If TestaAlfabetico(.Caracter, .UsarAceitosNaoAceitos) Then
                                Return .Caracter
                            End If
                        ' Passing True makes TestaAlfabetico consult the extra characters, here
                        ' the ten digits.
                        Case enTipo.AlfabeticoComNumeros
                            If TestaAlfabetico(.Caracter, True, "0123456789") Then
                                Return .Caracter
                            End If
                        ' Unlike the earlier table check, this accepts only what the accept table
                        ' holds, whatever the UsarAceitosNaoAceitos flag says.
                        Case enTipo.SomenteTabelaAceitos
                            If .TabelaAceitos.Contains(.Caracter) Then
                                Return .Caracter
                            End If
                        ' Alfanumerico accepts any character that survived the earlier filters.
                        Case enTipo.Alfanumerico
                            Return .Caracter
                        ' These numeric vehicle fields accept digits only; RENAVAM has no case in
                        ' ValidaCaracterTipo and is handled only here.
                        Case enTipo.VeiculoNroRENAVAM, enTipo.VeiculoAnoFabricacao, enTipo.VeiculoAnoModelo, enTipo.VeiculoCilindradas, enTipo.VeiculoPotencia, enTipo.VeiculoNroEixos, enTipo.VeiculoLotacao, enTipo.VeiculoNroCRV, enTipo.VeiculoNroProcesso
                            If "0123456789".Contains(.Caracter) Then
                                Return .Caracter
                            End If
                        ' Every kind here except the observation field is forced to uppercase
                        ' before its table is checked, because those tables list uppercase letters
                        ' only.
                        Case enTipo.VeiculoNroMotor, enTipo.VeiculoNroCaixaCambio, enTipo.VeiculoMarca, enTipo.VeiculoRTB, enTipo.NomePessoa, enTipo.CampoObservacao
                            If Not .Tipo = enTipo.CampoObservacao Then
                                If Char.IsLower(.Caracter) Then
                                    .Caracter = Char.ToUpper(.Caracter)
                                End If
                            End If
                            If ValidaCaracterTipo(.Caracter, .Tipo) Then
                                Return .Caracter
                            End If
                    End Select
                Else
                    Return .Caracter
                End If
            End With
            ' Reached when a type rule refused the character or when the type matched no case.
            Return ""
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Short form: no forced uppercase, no tables, no mask.
    ''' </summary>
    Public Shared Function ValidaCaractere(ByVal sCaracter As String, ByVal sTexto As String, ByVal bAceitaAcentos As Boolean, ByVal eTipo As enTipo) As String
        Return ValidaCaractere(sCaracter, sTexto, False, bAceitaAcentos, False, String.Empty, String.Empty, False, eTipo)
    End Function
    ''' <summary>
    ''' Copies the arguments into a ValidaCaractereED; the length, decimals and cursor fields stay
    ''' at 0, which turns those numeric limits off.
    ''' </summary>
    Public Shared Function ValidaCaractere(ByVal sCaracter As String, ByVal sTexto As String, ByVal bSomenteMaiusculas As Boolean, ByVal bAceitaAcentos As Boolean, ByVal bUsarAceitosNaoAceitos As Boolean, ByVal sTabelaNaoAceitos As String, ByVal sTabelaAceitos As String, ByVal bComMascara As Boolean, ByVal eTipo As enTipo) As String
        Dim objValid As New ValidaCaractereED
        objValid.Caracter = sCaracter
        objValid.Texto = sTexto
        objValid.SomenteMaiusculas = bSomenteMaiusculas
        objValid.AceitaAcentos = bAceitaAcentos
        objValid.UsarAceitosNaoAceitos = bUsarAceitosNaoAceitos
        objValid.TabelaNaoAceitos = sTabelaNaoAceitos
        objValid.TabelaAceitos = sTabelaAceitos
        objValid.ComMascara = bComMascara
        objValid.Tipo = eTipo

        Return ValidaCaractere(objValid)
    End Function

    ''' <summary>
    ''' True when the character is an ASCII letter or one of the listed accented letters, upper or
    ''' lower case; only when bUsarAceitosNaoAceitos is True do the characters in sAdicionais count
    ''' as well.
    ''' </summary>
    Private Shared Function TestaAlfabetico(ByVal sCaractere As String, ByVal bUsarAceitosNaoAceitos As Boolean, Optional ByVal sAdicionais As String = "") As Boolean
        Try
            If bUsarAceitosNaoAceitos Then
                If Not "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaractere) And _
                    Not "abcdefghijklmnopqrstuvwxyz".Contains(sCaractere) And _
                    Not "ÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÕÖÙÚÛÜÇÑÝ".Contains(sCaractere) And _
                    Not "àáâãäåèéêëìíîïòóôõöùúûüçñý".Contains(sCaractere) And Not sAdicionais.Contains(sCaractere) Then
                    Return False
                Else
                    Return True
                End If
            Else
                If Not "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaractere) And _
                    Not "abcdefghijklmnopqrstuvwxyz".Contains(sCaractere) And _
                    Not "ÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÕÖÙÚÛÜÇÑÝ".Contains(sCaractere) And _
                    Not "àáâãäåèéêëìíîïòóôõöùúûüçñý".Contains(sCaractere) Then
                    Return False
                Else
                    Return True
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Character tables for the text vehicle fields and names; callers uppercase first for every
    ''' kind but CampoObservacao, so only that case lists lowercase letters. Kinds with no case here
    ''' return False.
    ''' </summary>
    Private Shared Function ValidaCaracterTipo(ByVal sCaracter As String, ByVal Tipo As enTipo) As Boolean
        Select Case Tipo
            ' Engine and gearbox numbers share one table: uppercase letters, digits, '-' and '*'.
            Case enTipo.VeiculoNroMotor
                If "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaracter) Or _
                   "0123456789".Contains(sCaracter) Or "-*".Contains(sCaracter) Then
                    Return True
                Else
                    Return False
                End If
            Case enTipo.VeiculoNroCaixaCambio
                If "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaracter) Or _
                   "0123456789".Contains(sCaracter) Or "-*".Contains(sCaracter) Then
                    Return True
                Else
                    Return False
                End If
            Case enTipo.VeiculoMarca
                If "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaracter) Or _
                    "0123456789".Contains(sCaracter) Or " ./&-'´,()ºª:;".Contains(sCaracter) Then
                    Return True
                Else
                    Return False
                End If
            ' Contains on the literal word accepts digits plus any single letter that occurs in
            ' that word.
            Case enTipo.VeiculoRTB
                If "0123456789".Contains(sCaracter) Or "PROVISORIO".Contains(sCaracter) Then
                    Return True
                Else
                    Return False
                End If
            ' Names accept plain and accented uppercase letters, digits and a few punctuation
            ' marks, but not the parentheses and colons allowed for makes and observations.
            Case enTipo.NomePessoa
                If "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaracter) Or _
                   "ÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÕÖÙÚÛÜÇÑÝ".Contains(sCaracter) Or _
                   "0123456789".Contains(sCaracter) Or " ./&-'´,".Contains(sCaracter) Then
                    Return True
                Else
                    Return False
                End If
            Case enTipo.CampoObservacao
                If "ABCDEFGHIJKLMNOPQRSTUVWXYZ".Contains(sCaracter) Or _
                   "ÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÕÖÙÚÛÜÇÑÝ".Contains(sCaracter) Or _
                   "abcdefghijklmnopqrstuvwxyz".Contains(sCaracter) Or _
                   "àáâãäåèéêëìíîïòóôõöùúûüçñý".Contains(sCaracter) Or _
                   "0123456789".Contains(sCaracter) Or " ./&-'´,()ºª:;".Contains(sCaracter) Then
                    Return True
                Else
                    Return False
                End If
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Passes the list to the COM zipper as a 1-based array: when element 0 is filled the list is
    ''' copied one slot up into a new array whose element 0 stays Nothing, so {"a.txt","b.txt"}
    ''' becomes {Nothing,"a.txt","b.txt"}; a list whose element 0 is already empty goes as is. An
    ''' empty array fails on the element 0 read and comes back wrapped.
    ''' </summary>
    Public Function Zipar(ByVal sArqZip As String, ByVal sArqPath() As String) As Boolean
        Dim sArquivos() As String

        ' These checks sit before the Try, so their ArgumentExceptions reach the caller unwrapped.
        If sArqZip Is Nothing Then Throw New ArgumentException("Caminho do arquivo zip não pode ser nulo.")
        If sArqZip = String.Empty Then Throw New ArgumentException("Caminho do arquivo zip não pode ser branco.")
        If sArqPath Is Nothing Then Throw New ArgumentException("Lista de arquivos não pode ser nula.")

        Try
            If Not sArqPath(0) = String.Empty Then
                ReDim sArquivos(sArqPath.Length)
                For i As Integer = 0 To sArqPath.Length - 1
                    sArquivos(i + 1) = sArqPath(i)
                Next
            Else
                sArquivos = sArqPath
            End If

            Return pFunGen.Zipar(sArqZip, sArquivos)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Defaults the underline flag to True and forwards to the COM helper.
    ''' </summary>
    Public Sub AbrirPaginaInternet(ByVal sURL As String)
        AbrirPaginaInternet(sURL, True)
    End Sub
    Public Sub AbrirPaginaInternet(ByVal sURL As String, ByVal bFontUnderline As Boolean)
        pFunGen.AbrirPaginaInternet(sURL, bFontUnderline)
    End Sub

    Public Sub GravaLog(ByVal sMensagem As String, ByRef oERRO As Object)
        pFunGen.gravalog(sMensagem, oERRO)
    End Sub
    Public Sub GravaLog2(ByVal sRotina As String, ByVal vCodErro As Object, ByVal vDescrErro As Object, ByVal vOrigErro As Object)
        pFunGen.gravalog2(sRotina, vCodErro, vDescrErro, vOrigErro)
    End Sub
    ''' <summary>
    ''' Keeps the title for this instance's dialogs and also hands it to the COM helper.
    ''' </summary>
    Public Sub SetaTituloAvisos(ByVal sTituloJanelas As String)
        Me.msTituloJanelas = sTituloJanelas
        'setando o titulo da funget (que não sera mais usada...)
        pFunGen.SetaTituloAvisos(sTituloJanelas)
    End Sub
    Public Sub SetaAppSemMTM(ByVal bSemMTM As Boolean)
        pFunGen.SetaAppSemMTM(bSemMTM)
    End Sub
    ''' <summary>
    ''' Late-bound: returns whatever object the COM helper builds, typed as Object.
    ''' </summary>
    Public Function CreateCAutoModulosOffLine()
        Return pFunGen.CreateCAutoModulosOffLine()
    End Function

    ''' <summary>
    ''' The product name comes back through the ByRef argument when the COM helper sets it.
    ''' </summary>
    Public Function FileVersion(ByVal sArquivo As String, Optional ByRef sNomeProduto As String = "")
        Return pFunGen.FileVersion(sArquivo, sNomeProduto)
    End Function

    Public ReadOnly Property AppTitle() As String
        Get
            Return pFunGen.AppTitle
        End Get
    End Property
    ''' <summary>
    ''' Shows the message under this instance's title, then moves focus to oControl when it is a
    ''' visible, enabled Control; other objects are ignored.
    ''' </summary>
    Public Sub Aviso(ByVal sMsg As String, Optional ByVal oControl As Object = Nothing)
        Dim frm As frmAlertError = New frmAlertError(msTituloJanelas, sMsg)
        If Not oControl Is Nothing Then
            If TypeOf oControl Is Control Then
                Dim oCont As Control = oControl
                If oCont.Visible And oCont.Enabled Then
                    oCont.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the main window in the global goMDI, which the print footer inspects to label its
    ''' errors.
    ''' </summary>
    Public Sub InicializaInfoApp(ByRef oMDI As Object)
        goMDI = oMDI
    End Sub

    ''' <summary>
    ''' Must run before the first PrintPage call of each job: it resets the shared page number, row
    ''' position and new-page flag that PrintDocument resumes from, builds the string formats and
    ''' the hidden controls used to paint buttons, checkboxes and combo boxes, and sums the visible
    ''' column widths used to scale the columns. An empty grid only shows a warning and resets
    ''' nothing.
    ''' </summary>
    Public Shared Sub PrintDocument_BeginPrint(ByVal dgv As DataGridView)
        Try
            If dgv.RowCount = 0 Then
                Dim cf As New CFunGen()
                cf.Aviso("Não existem dados para serem impressos.")
                Exit Sub
            End If

            ' Create string formats
            oStringFormat = New StringFormat()
            oStringFormat.Alignment = StringAlignment.Near
            oStringFormat.LineAlignment = StringAlignment.Center
            oStringFormat.Trimming = StringTrimming.EllipsisCharacter

            oStringFormatComboBox = New StringFormat()
            oStringFormatComboBox.LineAlignment = StringAlignment.Center
            oStringFormatComboBox.FormatFlags = StringFormatFlags.NoWrap
            oStringFormatComboBox.Trimming = StringTrimming.EllipsisCharacter

            ' Create the controls used to draw the cells
            oButton = New System.Windows.Forms.Button()
            oCheckbox = New System.Windows.Forms.CheckBox()
            oComboBox = New System.Windows.Forms.ComboBox()

            ' Set the total width of the grid columns
            nTotalWidth = 0
            For Each GridCol As DataGridViewColumn In dgv.Columns
                If GridCol.Visible = True Then
                    nTotalWidth += GridCol.Width
                End If
            Next
            ' Set the page number to 1
            nPageNo = 1
            NewPage = True

            ' Set the row position to 0
            nRowPos = 0
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    ''' <summary>
    ''' Both formatters forward to the COM helper; any failure is rethrown wrapped with the same
    ''' message.
    ''' </summary>
    Public Shared Function ForData(ByVal samd As String) As String
        Try
            Return pFunGen.ForData(samd)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    Public Shared Function ForHora(ByVal hms As String, Optional ByVal NoSecond As Boolean = False) As String
        Try
            Return pFunGen.ForHora(hms, NoSecond)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    ''' <summary>
    ''' Builds a yyyyMMdd string by adding 10000 or 100 and dropping the first digit to zero-pad:
    ''' year 2024 gives "12024" then "2024", month 3 gives "103" then "03". The text is parsed by
    ''' CDate three times under the current culture, and text it cannot parse throws.
    ''' </summary>
    Public Shared Function forSamd(ByVal sData As String) As String
        Dim sAno As String = (CDate(sData).Year + 10000).ToString.Substring(1, 4)
        Dim sDia As String
        Dim sMes As String = (CDate(sData).Month + 100).ToString.Substring(1, 2)
        sDia = (CDate(sData).Day + 100).ToString.Substring(1, 2)
        Return sAno & sMes & sDia
    End Function

    ''' <summary>
    ''' Draws the full header for a grid page: the fixed block from the other overload, then the
    ''' bold title and the criteria text, each centered in a box 70 units narrower than the page. It
    ''' then sets miYAtual below the header but never above the image height plus 30, and
    ''' miCabecalhoHeight to the image height, which the row-fit test subtracts.
    ''' </summary>
    Friend Shared Sub ImpressaoCabecalho(ByVal dgv As DataGridView, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal header As String, ByVal sBarraCritInfoMsg As String)
        Try
            Dim nPosX As Short = 0, nPosY As Short = 0, nCabArrecadacaoHeight As Short = 17
            Dim sTexto As String = ""
            Dim brasaoRS As System.Drawing.Image
            brasaoRS = My.Resources.ResourceManager.GetObject("brasaoRS")
            Dim StringFormat As Object = New System.Drawing.StringFormat()

            'Set format of string.
            StringFormat.Alignment = StringAlignment.Center
            StringFormat.LineAlignment = StringAlignment.Center

            nPosX = 10
            ' The other overload returns 61, so the title starts 17 lower, at y 78.
            nPosY = ImpressaoCabecalho(dgv.Font, e) + nCabArrecadacaoHeight

            sTexto = header.ToUpper.Replace(vbCrLf, " ")
            Dim nTextoLarg As Short = LarguraTexto(sTexto, New Font(dgv.Font, FontStyle.Bold), e)
            Dim nTextoAlt As Short = AlturaTexto(sTexto, New Font(dgv.Font, FontStyle.Bold), e)
            Dim nAltCabTitulo As Short
            ' Text wider than the box gets a box as tall as the lines it needs: width 1500 in a
            ' 780 box gives ceiling(1.92) = 2 lines, doubling the height. When the text fits, the
            ' height stays as measured.
            If (e.PageBounds.Width - 70) < nTextoLarg Then
                nAltCabTitulo = Math.Ceiling(nTextoLarg / (e.PageBounds.Width - 70))
                nTextoAlt *= nAltCabTitulo
            End If
            ' Draw header string.
            e.Graphics.DrawString(sTexto, New Font(dgv.Font, FontStyle.Bold), Brushes.Black, New RectangleF(nPosX, nPosY, e.PageBounds.Width - 70, nTextoAlt), StringFormat)
            nPosY += nTextoAlt
            sTexto = sBarraCritInfoMsg
            nTextoLarg = LarguraTexto(sTexto, New Font(dgv.Font, FontStyle.Regular), e)
            nTextoAlt = AlturaTexto(sTexto, New Font(dgv.Font, FontStyle.Regular), e)
            Dim nAltCabCritInfom As Short
            If (e.PageBounds.Width - 70) < nTextoLarg Then
                nAltCabCritInfom = Math.Ceiling(nTextoLarg / (e.PageBounds.Width - 70))
                nTextoAlt *= nAltCabCritInfom
            End If
            ' Draw header string.
            e.Graphics.DrawString(sTexto, New Font(dgv.Font, FontStyle.Regular), Brushes.Black, New RectangleF(nPosX, nPosY, e.PageBounds.Width - 70, nTextoAlt), StringFormat)
            nPosY += nTextoAlt + 2
            ' Rows start below whichever is lower: the text just drawn or the image plus 30.
            miYAtual = IIf(nPosY > brasaoRS.Height + 30, nPosY, brasaoRS.Height + 30)
            miXAtual = nPosX
            miCabecalhoHeight = brasaoRS.Height

        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Sub
    ''' <summary>
    ''' Draws the fixed header block and returns the y just below it. The variables work the other
    ''' way round from their names: nPosY holds the text's x and nPosX its y, so the image goes to
    ''' (0,0) scaled to 59 by 70, and the three lines start at x = image height + 2 and y = 10, 27
    ''' and 44; the return value is 61.
    ''' </summary>
    Friend Shared Function ImpressaoCabecalho(ByVal fFonte As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Short
        Try
            Dim nPosX As Short = 0
            Dim nPosY As Short = 0
            Dim nCabArrecadacaoHeight As Short = 17

            Dim sTexto As String = ""
            ' Resets the shared x cursor before drawing.
            miXAtual = 0

            'Draw brasao.
            Dim brasaoRS As System.Drawing.Image
            brasaoRS = My.Resources.ResourceManager.GetObject("brasaoRS")
            e.Graphics.DrawImage(brasaoRS, nPosY, nPosX, 59, 70)

            nPosY = brasaoRS.Height + 2
            nPosX = nPosX + 10

            'Draw text.
            sTexto = "GOVERNO FICTÍCIO"
            e.Graphics.DrawString(sTexto, New Font(fFonte, FontStyle.Bold), Brushes.Black, nPosY, nPosX)
            nPosX += nCabArrecadacaoHeight
            ' The footer draws the page number at this y, level with the second header line (27).
            miYPaginacao = nPosX
            sTexto = "ÓRGÃO CENTRAL FICTÍCIO"
            e.Graphics.DrawString(sTexto, New Font(fFonte, FontStyle.Bold), Brushes.Black, nPosY, nPosX)
            nPosX += nCabArrecadacaoHeight

            'Draw text.
            sTexto = "AGÊNCIA FICTÍCIA DE EXEMPLO"
            e.Graphics.DrawString(sTexto, New Font(fFonte, FontStyle.Bold), Brushes.Black, nPosY, nPosX)
            nPosX = nPosX + nCabArrecadacaoHeight

            Return nPosX
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

    ''' <summary>
    ''' Criteria text printed under the title; the prLista overload of PrintDocument_PrintPage sets
    ''' it before each page, and the grid overload leaves it as last set.
    ''' </summary>
    Private Shared msBarraCritInfoMsg As String
    ''' <summary>
    ''' Print state created by PrintDocument_BeginPrint and read by PrintDocument on every page of
    ''' the job.
    ''' </summary>
    Private Shared oStringFormat As StringFormat
    Private Shared oStringFormatComboBox As StringFormat
    Private Shared oButton As Button
    Private Shared oCheckbox As CheckBox
    Private Shared oComboBox As ComboBox

    ''' <summary>
    ''' Sum of visible column widths, index of the next grid row to print, flag asking for the
    ''' header and column titles before the next row, and the 1-based page number.
    ''' </summary>
    Private Shared nTotalWidth As Short
    Private Shared nRowPos As Short
    Private Shared NewPage As Boolean
    Private Shared nPageNo As Short

    ''' <summary>
    ''' Drawing cursors for the next item's x and y, and the y at which the footer draws the page
    ''' number.
    ''' </summary>
    Private Shared miXAtual, miYAtual, miYPaginacao As Short
    ''' <summary>
    ''' Image height from the last header drawn; the row-fit test subtracts it from the page height.
    ''' </summary>
    Private Shared miCabecalhoHeight As Short
    Private Shared miRodapeHeight As Short = 10

    ''' <summary>
    ''' Draws one page, continuing from the shared nRowPos. On page 1 it measures the columns into
    ''' static lists that later pages reuse. Each row is measured first; if it would cross the
    ''' bottom limit the footer is drawn, the page number advances, HasMorePages is set and the row
    ''' is left for the next call. After the last row it prints the summary text and the final
    ''' footer.
    ''' </summary>
    Private Shared Sub PrintDocument(ByVal dgv As DataGridView, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal header As String, ByVal sInfoItensNaLista As String, Optional ByVal bImprimeCabecalhoRodape As Boolean = True, Optional ByVal iPosicaoInicio As Integer = 0)
        ' Counts the rows printed on this page; it starts at 0 on every call and feeds the
        ' page-count estimate in the footer.
        Dim RowsPerPage As Short

        ' Static so the column layout built on page 1 survives the later PrintPage calls of the
        ' same job.
        Static aColumnLefts As ArrayList = New ArrayList()
        Static aColumnWidths As ArrayList = New ArrayList()
        Static aColumnTypes As ArrayList = New ArrayList()
        Static nHeight As Short = 0
        Static nColumnHeight As Short = 0

        ' Page 1 means a new job, so any layout left from a previous job is discarded.
        If nPageNo = 1 Then
            ' Set the column left arraylist
            aColumnLefts.Clear()

            ' Set the column width arraylist
            aColumnWidths.Clear()

            ' Set the column type arraylist
            aColumnTypes.Clear()
        End If


        ' Initialize variables
        Dim nWidth As Short
        Dim bFill As Boolean = False

        ' Set the top margin and the left margin
        Dim nTopMargin As Short = iPosicaoInicio
        Dim nLeftMargin As Short = 10

        ' Set the current width 
        Dim nCurrentWidth As Short = 0

        Dim nPosRowAtual As Short

        ' Scales each visible column to the printable width (page width minus 70); the formula
        ' reduces to column width × (page width − 70) / total width, so with a page 850 wide and a
        ' total of 400 a 100-wide column becomes 195. Lefts accumulate from 10, and a column's
        ' place in the lists is its visible-column index.
        If nPageNo = 1 Then

            ' Main loop To set up each column
            For Each GridCol As DataGridViewColumn In dgv.Columns

                ' If the column Is visible
                If GridCol.Visible Then
                    ' Set the width of the column as a % of the total width
                    nWidth = Math.Floor(GridCol.Width / nTotalWidth * nTotalWidth * ((e.PageBounds.Width - 70) / nTotalWidth))

                    ' Add the left column position to the  arraylists
                    aColumnLefts.Add(nLeftMargin)

                    ' Add the column width to the arraylist 
                    aColumnWidths.Add(nWidth)

                    ' Add the column type to the arraylist
                    aColumnTypes.Add(GridCol.GetType)

                    ' Increment the current X position by the width
                    nLeftMargin = nLeftMargin + nWidth

                End If

            Next
        End If
        ' Resets the left margin, which the layout loop advances only on page 1.
        nLeftMargin = 10
        ' nRowPos is shared, so this loop resumes where the previous page stopped.
        While nRowPos < dgv.Rows.Count
            Dim GridRow As DataGridViewRow = dgv.Rows(nRowPos)

            ' Reset the row height and the column counter
            nHeight = 0
            ' nPosRowAtual counts visible cells, so it indexes the column lists rather than rows.
            nPosRowAtual = 0
            For Each GridCell As DataGridViewCell In GridRow.Cells
                If GridCell.Visible Then

                    Dim nHeightTexto, nWidthTexto As Short
                    nHeightTexto = 0 : nWidthTexto = 0
                    ' Only text, link and combo box columns set the row height; the type test is
                    ' exact, so subclasses of these column types are neither measured nor drawn.
                    ' Text wider than its column wraps to ceiling(text width / column width)
                    ' lines: 300 in a 195 column needs 2, doubling the height. A row with none of
                    ' these columns gets height 0.
                    If aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewTextBoxColumn) Or aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewLinkColumn) Or aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewComboBoxColumn) Then
                        ' Empty cells are given "" in the grid itself so that ToString can be
                        ' called, which changes the cell's value.
                        If GridCell.Value Is Nothing Then
                            GridCell.Value = ""
                        End If
                        Dim sTexto As String = GridCell.Value.ToString.Replace(vbCrLf, " ")
                        nWidthTexto = LarguraTexto(sTexto, New Font(dgv.Font, FontStyle.Regular), e)
                        nWidth = aColumnWidths.Item(nPosRowAtual)
                        nHeightTexto = AlturaTexto(sTexto, New Font(dgv.Font, FontStyle.Regular), e)
                        If nWidth < nWidthTexto Then
                            Dim NroLinhas As Short = Math.Ceiling(nWidthTexto / nWidth)
                            If nHeight < nHeightTexto * NroLinhas Then
                                nHeight = nHeightTexto * NroLinhas
                            End If
                        Else
                            If nHeight < nHeightTexto Then
                                nHeight = nHeightTexto
                            End If
                        End If
                    End If

                    ' increments the current column counter
                    nPosRowAtual += 1
                End If

            Next

            ' Does the row still fit on this page?
            If nTopMargin + nHeight >= e.PageBounds.Height - miCabecalhoHeight - 34 + e.PageBounds.Top Then
                If bImprimeCabecalhoRodape Then
                    ImpressaoRodape(e, RowsPerPage, dgv)
                End If
                NewPage = True
                nPageNo += 1
                ' issue the Print_Page Event again by setting e.HasMorePages To true
                e.HasMorePages = True
                Exit Sub
            End If

            ' Should we make a new page?
            If NewPage Then
                ' Set nColumnHeight
                nColumnHeight = dgv.ColumnHeadersHeight

                ' Print the header
                If bImprimeCabecalhoRodape Then
                    ImpressaoCabecalho(dgv, e, header, msBarraCritInfoMsg)
                End If

                ' With a zero start position the rows begin at the cursor the header left; a
                ' caller passing a start position keeps it instead.
                If iPosicaoInicio = 0 Then
                    nTopMargin = miYAtual
                End If
                ' Set the current column x position as the left of the arraylist
                miXAtual = aColumnLefts.Item(0) + 10

                ' Each visible header text is drawn between two full-width lines, one above and
                ' one below the header band, in the same column boxes as the cells.
                nPosRowAtual = 0
                ' Setup our column data 
                For Each HeaderCell As DataGridViewColumn In dgv.Columns

                    ' if the column is visible we use the column name in the 
                    ' arraylist for that column to Draw the text
                    If HeaderCell.Visible Then
                        e.Graphics.DrawLine(Pens.Black, 0, nTopMargin, e.PageBounds.Width, nTopMargin)
                        e.Graphics.DrawString(HeaderCell.HeaderText, New Font(dgv.Font, FontStyle.Regular), New SolidBrush(HeaderCell.InheritedStyle.ForeColor), New RectangleF(aColumnLefts.Item(nPosRowAtual) + 10, nTopMargin, aColumnWidths.Item(nPosRowAtual), nColumnHeight), oStringFormat)
                        e.Graphics.DrawLine(Pens.Black, 0, nTopMargin + nColumnHeight, e.PageBounds.Width, nTopMargin + nColumnHeight)

                        ' Increment the column counter
                        nPosRowAtual += 1
                    End If

                Next

                ' Set the top margin to the top margin plus the column header height
                ' plus a small margin
                nTopMargin += nColumnHeight + 5

                ' Set the row
                NewPage = False
            End If

            ' Again - reset our column counter to 0
            nPosRowAtual = 0

            ' For each column in the row GridRow
            For Each GridCell As DataGridViewCell In GridRow.Cells

                ' if the column is visible we use the column name in the arrayList
                ' for that column to Draw the text
                If GridCell.Visible Then

                    ' Text cells are drawn in their column box shifted 10 to the right;
                    ' control-type cells are painted from the hidden controls into bitmaps placed
                    ' at the column left.
                    If aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewTextBoxColumn) Or aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewLinkColumn) Then
                        If GridCell.Value Is Nothing Then
                            GridCell.Value = ""
                        End If
                        Using fntTexto As New Font(dgv.Font, FontStyle.Regular), brTexto As New SolidBrush(GridCell.InheritedStyle.ForeColor)
                            e.Graphics.DrawString(GridCell.Value.ToString.Replace(vbCrLf, " "), fntTexto, brTexto, New RectangleF(aColumnLefts.Item(nPosRowAtual) + 10, nTopMargin, aColumnWidths.Item(nPosRowAtual), nHeight), oStringFormat)
                        End Using

                    ElseIf aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewButtonColumn) Then
                        ' The shared Button is resized to the cell and rendered into a bitmap,
                        ' which is disposed right after drawing.
                        oButton.Text = GridCell.Value.ToString()
                        oButton.Size = New Size(aColumnWidths.Item(nPosRowAtual), nHeight)
                        Dim b As New Bitmap(oButton.Width, oButton.Height)
                        oButton.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
                        e.Graphics.DrawImage(b, New Point(aColumnLefts.Item(nPosRowAtual), nTopMargin))
                        b.Dispose()
                    ElseIf aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewCheckBoxColumn) Then
                        ' The checkbox is drawn 14 by 14 and centered in a white bitmap the size
                        ' of the cell; CBool turns a Nothing value into False.
                        oCheckbox.Size = New Size(14, 14)
                        oCheckbox.Checked = CBool(GridCell.Value)
                        Dim b As New Bitmap(aColumnWidths.Item(nPosRowAtual), nHeight)
                        Dim g As Graphics = Graphics.FromImage(b)
                        g.FillRectangle(Brushes.White, New Rectangle(0, 0, b.Width, b.Height))
                        oCheckbox.DrawToBitmap(b, New Rectangle(CInt(((b.Width - oCheckbox.Width) / 2)), CInt(((b.Height - oCheckbox.Height) / 2)), oCheckbox.Width, oCheckbox.Height))
                        e.Graphics.DrawImage(b, New Point(aColumnLefts.Item(nPosRowAtual), nTopMargin))
                        g.Dispose()
                        b.Dispose()

                    ElseIf aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewComboBoxColumn) Then
                        ' Draws the combo box frame first, then the cell text over it, 16 units
                        ' narrower and without wrapping.
                        oComboBox.Size = New Size(aColumnWidths.Item(nPosRowAtual), nHeight)
                        Dim b As New Bitmap(oComboBox.Width, oComboBox.Height)
                        oComboBox.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
                        e.Graphics.DrawImage(b, New Point(aColumnLefts.Item(nPosRowAtual), nTopMargin))
                        b.Dispose()
                        Using fntCombo As New Font(dgv.Font, FontStyle.Regular), brCombo As New SolidBrush(GridCell.InheritedStyle.ForeColor)
                            e.Graphics.DrawString(GridCell.Value.ToString.Replace(vbCrLf, " "), fntCombo, brCombo, New RectangleF(aColumnLefts.Item(nPosRowAtual) + 1, nTopMargin, aColumnWidths.Item(nPosRowAtual) - 16, nHeight), oStringFormatComboBox)
                        End Using
                    ElseIf aColumnTypes.Item(nPosRowAtual) Is GetType(DataGridViewImageColumn) Then
                        ' The image is drawn at its own size, centered in the cell box, and is not
                        ' scaled to fit.
                        Dim r As New Rectangle(aColumnLefts.Item(nPosRowAtual), nTopMargin, aColumnWidths.Item(nPosRowAtual), nHeight)
                        ' figure out the size 
                        Dim imageSize As Size = DirectCast(GridCell.Value, System.Drawing.Image).Size
                        e.Graphics.DrawImage(GridCell.Value, New Rectangle(aColumnLefts.Item(nPosRowAtual) + CInt((r.Width - imageSize.Width) / 2), nTopMargin + CInt((r.Height - imageSize.Height) / 2), DirectCast(GridCell.Value, System.Drawing.Image).Width, DirectCast(GridCell.Value, System.Drawing.Image).Height))
                    End If
                    ' increments the current column counter
                    nPosRowAtual += 1
                End If
            Next

            ' Done with all the columns
            ' Increment the row position and the row counter
            nTopMargin += nHeight + 5
            ' Advancing the shared position marks the row as printed, so no later call draws it
            ' again.
            nRowPos += 1
            RowsPerPage += 1

        End While
        ' nTopMargin is already past the last row, so the summary sits one more row height plus 5
        ' lower, at the x cursor the header code set.
        miYAtual = nTopMargin + nHeight + 5
        e.Graphics.DrawString(sInfoItensNaLista, New Font(dgv.Font, FontStyle.Regular), Brushes.Black, miXAtual, miYAtual)

        If bImprimeCabecalhoRodape Then
            ImpressaoRodape(e, RowsPerPage, dgv)
        End If
        ' Last page reached; the job ends after this call.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Both measures use the page's Graphics, so widths and heights are in the printer's page
    ''' units; any error gets a fixed message with the cause inside.
    ''' </summary>
    Private Shared Function LarguraTexto(ByVal sTexto As String, ByVal oFonte As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Single
        Try
            Return e.Graphics.MeasureString(sTexto, oFonte).Width
        Catch exp As Exception
            Throw New Exception("Erro no cálculo da largura do texto.", exp)
        End Try
    End Function
    Private Shared Function AlturaTexto(ByVal sTexto As String, ByVal oFonte As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Single
        Try
            Return e.Graphics.MeasureString(sTexto, oFonte).Height
        Catch exp As Exception
            Throw New Exception("Erro no cálculo da altura do texto.", exp)
        End Try
    End Function


    ''' <summary>
    ''' Takes the title from the list's print title, else its parent form's text, else empty; stores
    ''' the criteria text for the header and appends " (consulta parcial)" to the item count when
    ''' the listing is partial.
    ''' </summary>
    Friend Shared Sub PrintDocument_PrintPage(ByVal objLista As prLista, ByVal e As System.Drawing.Printing.PrintPageEventArgs, Optional ByVal imprimeCabecalhoRodape As Boolean = True, Optional ByVal posicaoInicio As Integer = 0)
        Try
            Dim cabecalho As String = ""
            If objLista.CabecalhoTituloImpressao = "" Then
                If objLista.ParentForm IsNot Nothing Then
                    cabecalho = objLista.ParentForm.Text
                End If
            Else
                cabecalho = objLista.CabecalhoTituloImpressao
            End If

            msBarraCritInfoMsg = objLista.BarraCriteriosInfoMsg

            PrintDocument(objLista.dgv, e, cabecalho, objLista.InfoItensNaLista & IIf(objLista.ListagemParcial(), " (consulta parcial)", ""), imprimeCabecalhoRodape, posicaoInicio)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the item-count line itself, singular for 0 or 1 rows and plural otherwise, and always
    ''' prints header and footer starting from the top.
    ''' </summary>
    Public Shared Sub PrintDocument_PrintPage(ByVal dgv As DataGridView, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal header As String)
        Try
            Dim sInfoTotaRegistros As String
            If dgv.Rows.Count = 0 Or dgv.Rows.Count = 1 Then
                sInfoTotaRegistros = dgv.Rows.Count & " item listado"
            Else
                sInfoTotaRegistros = dgv.Rows.Count & " itens listados"
            End If

            PrintDocument(dgv, e, header, sInfoTotaRegistros, True, 0)
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the page number at the top right and the footer block near the bottom; portrait pages
    ''' move the footer up 25 units.
    ''' </summary>
    Private Shared Sub ImpressaoRodape(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal RowsPerPage As Integer, ByVal dgv As DataGridView)
        Static nPaginas As Integer
        Dim sObs As String = ""
        Dim nMargensY As Integer = 0
        Try
            If e.PageSettings.Landscape = False Then
                nMargensY = 25
            End If

            ' The total is estimated once, on page 1, from the rows that fit there, and kept in
            ' the static for later pages: 95 rows with 40 on page 1 gives ceiling(2.375) = 3.
            If nPageNo = 1 Then
                Dim mod2 As Double = Math.Ceiling(dgv.Rows.Count / RowsPerPage)
                nPaginas = mod2.ToString
            End If

            Dim strPageInfo As String = "Página " & nPageNo.ToString() & " de " & nPaginas.ToString()

            ' Draw the page number at the right of the page.
            e.Graphics.DrawString(strPageInfo, dgv.Font, System.Drawing.Brushes.Black, e.PageBounds.Right - e.Graphics.MeasureString(strPageInfo, dgv.Font).Width - 70, miYPaginacao)

            ' Draw Line at the bottom of the page
            e.Graphics.DrawLine(Pens.Black, 0, e.PageBounds.Top + e.PageBounds.Height - 50 - nMargensY, e.PageBounds.Width, e.PageBounds.Top + e.PageBounds.Height - 50 - nMargensY)

            ' These checks only choose a message for the exception wrapper below; none of them
            ' stops the footer from drawing.
            If goMDI Is Nothing Then
                sObs = "goMDI is nothing"
            ElseIf goMDI.objInterface Is Nothing Then
                sObs = "goMDI.objInterface is nothing"
            ElseIf goMDI.objInterface.pRelatorios Is Nothing Then
                sObs = "goMDI.objInterface.pRelatorios is nothing"
            End If

            ' Operator line at the left and date and time at the right, both 48 units above the
            ' page bottom before the portrait shift, between the lines drawn at 50 and 34.
            e.Graphics.DrawString(InfoOperadorParaRodapes(), dgv.Font, System.Drawing.Brushes.Black, e.PageBounds.Left + 10, e.PageBounds.Height - 48 - nMargensY)

            ' Draw the date and time at the bottom right of the page.
            e.Graphics.DrawString(Now().ToShortDateString & " - " & Now().ToLongTimeString, dgv.Font, System.Drawing.Brushes.Black, e.PageBounds.Right - e.Graphics.MeasureString(Now().ToShortDateString & " - " & Now().ToLongTimeString, dgv.Font).Width - 60, e.PageBounds.Height - 48 - nMargensY)

            e.Graphics.DrawLine(Pens.Black, 0, e.PageBounds.Top + e.PageBounds.Height - 34 - nMargensY, e.PageBounds.Width, e.PageBounds.Top + e.PageBounds.Height - 34 - nMargensY)

        Catch exp As Exception
            ' When one of the global objects was found missing, its name replaces the generic
            ' footer message.
            Throw New Exception(IIf(sObs = "", "Erro na impressão do Rodapé do relatório", sObs), exp)
        End Try
    End Sub
    ' The process name, read once: the lists ask for DesignMode on every menu refresh, and under
    ' Mono each read of the name costs about half a millisecond (a case search took a minute to open).
    Private Shared msNomeProcesso As String

    ''' <summary>
    ''' True only when the current process name, lowercased, equals the literal below; any error
    ''' reads as False.
    ''' </summary>
    Public Shared ReadOnly Property DesignMode() As Boolean
        Get
            Try
                If msNomeProcesso Is Nothing Then msNomeProcesso = LCase(Process.GetCurrentProcess.ProcessName)
                If msNomeProcesso = "devenv" Then
                    Return True
                End If

                Return False
            Catch exp As Exception
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' On Error Resume Next skips any failing statement, so the function returns True even when
    ''' nothing was copied. Types whose full names differ, ignoring case, are copied by serializing
    ''' the source to XML and deserializing it as the destination type, which replaces objDestino
    ''' with a new object. Matching types copy each public property by name through CallByName, and
    ''' properties that cannot be read or set are skipped.
    ''' </summary>
    Public Shared Function ClonarObjeto(ByRef objDestino As Object, ByVal objOrigem As Object) As Boolean
        On Error Resume Next
        Dim prop As System.Reflection.PropertyInfo()
        Dim x As Integer
        If objDestino.GetType.FullName.ToUpper <> objOrigem.GetType.FullName.ToUpper Then
            Dim ms As New IO.MemoryStream
            Dim wrt As System.Xml.XmlWriter
            Dim sitem As System.Xml.XmlWriterSettings

            sitem = New System.Xml.XmlWriterSettings
            sitem.Indent = True
            wrt = System.Xml.XmlWriter.Create(ms, sitem)
            Dim s As System.Xml.Serialization.XmlSerializer
            s = New System.Xml.Serialization.XmlSerializer(objOrigem.GetType)
            s.Serialize(wrt, objOrigem)

            wrt.Flush()

            s = Nothing
            s = New System.Xml.Serialization.XmlSerializer(objDestino.GetType)
            ' Rewinds the stream so the reader starts at the serialized text; Read moves to the
            ' first node before Deserialize.
            ms.Position = 0
            Dim rd As System.Xml.XmlReader
            rd = System.Xml.XmlReader.Create(ms)
            rd.Read()
            objDestino = s.Deserialize(rd)
        Else
            prop = objOrigem.GetType.GetProperties()
            For x = 0 To prop.Length - 1
                CallByName(objDestino, prop(x).Name, CallType.Let, CallByName(objOrigem, prop(x).Name, CallType.Get))
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Draws the image into a size × size bitmap and turns it into an Icon. Only a square image
    ''' with keepAspRatio False fills the whole bitmap; every other case keeps the aspect ratio and
    ''' centers the image, leaving transparent bands. Example: 200 by 100 at size 32 gives ratio 2,
    ''' width 32, height 16 and a top offset of 8.
    ''' </summary>
    Public Shared Function MakeIcon(ByVal img As Image, ByVal size As Integer, ByVal keepAspRatio As Boolean) As Icon
        ' Use a graphics object to draw the resized image
        Try
            Dim bmp As Bitmap = New Bitmap(size, size)
            Dim grph As Graphics = Graphics.FromImage(bmp)

            ' Figure the aspect ratio
            Dim ratio As Single
            Dim newWidth, newHeight, offSetX, offSetY As Integer

            ' Draw the image so the area not used is transparent. Just in case image is not square (default)
            If Not keepAspRatio And img.Height = img.Width Then
                ' Square image: fill the whole icon
                offSetY = 0
                offSetX = offSetY
                newHeight = size
                newWidth = newHeight
            Else ' Use the largest side to figure the aspect ratio
                ratio = img.Width / img.Height

                If ratio > 1 Then
                    newWidth = size
                    newHeight = size / ratio
                    offSetX = 0
                    offSetY = (size - newHeight) / 2
                Else
                    newWidth = size * ratio
                    newHeight = size
                    offSetY = 0
                    offSetX = (size - newWidth) / 2
                End If
            End If

            grph.InterpolationMode = Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            grph.DrawImage(img, offSetX, offSetY, newWidth, newHeight)
            grph.Flush()
            Dim hIcon As IntPtr = bmp.GetHicon()
            ' Icon.FromHandle does not own the handle, so a clone is taken first, and the returned
            ' icon stays valid after the handle is destroyed.
            Dim ico As Icon = CType(Icon.FromHandle(hIcon).Clone(), Icon)
            ' user32 exists only on Windows; elsewhere (Mono) there is no DestroyIcon to call.
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then DestroyIcon(hIcon)
            grph.Dispose()
            bmp.Dispose()
            Return ico
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function
    ''' <summary>
    ''' Returns the file's bytes as Base64 text, or "" when the file does not exist; the whole file
    ''' is read into memory at once.
    ''' </summary>
    Public Shared Function ConvertFileToBase64(ByVal fileName As String) As String
        Try
            ConvertFileToBase64 = ""
            If My.Computer.FileSystem.FileExists(fileName) Then

                'Instancia o objeto stream de arquivo
                Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
                    Dim binReader As New BinaryReader(fs)
                    Dim buncodigogeralFile() As Byte
                    buncodigogeralFile = binReader.ReadBytes(fs.Length)

                    'Transforma bytes da imagem do arquivo em Base64
                    ConvertFileToBase64 = System.Convert.ToBase64String(buncodigogeralFile)

                    'Fecha conexões de memória com o arquivo.
                    binReader.Close()
                    fs.Close()
                End Using
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Decodes the text and writes it to a new file; CreateNew makes an existing file an error, and
    ''' invalid Base64 fails too. It returns True on success and otherwise throws a wrapped
    ''' exception.
    ''' </summary>
    Public Shared Function ConvertFileFromBase64(ByVal codigoBinario As String, ByVal nomeArquivo As String) As Boolean
        Try
            'Converter o texto em base 64 para bytes
            Dim buncodigoGeralKey() As Byte = System.Convert.FromBase64String(codigoBinario)

            'Rotina para gravar arquivo de saída
            'Instancia o objeto stream de arquivo
            Using fs As New FileStream(nomeArquivo, FileMode.CreateNew)

                'Grava o arquivo
                fs.Write(buncodigoGeralKey, 0, buncodigoGeralKey.Length)

                'Fecha conexões de memória com o arquivo.
                fs.Close()
            End Using
            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' With no session object in the COM helper it returns a fixed not-logged-in text instead of
    ''' the operator line.
    ''' </summary>
    Public Shared Function InfoOperadorParaRodapes() As String
        If CFunGen.pFunGen.pSysComInterno Is Nothing Then
            Return "USUÁRIO NÃO LOGADO NO SISTEMA"
        End If
        Return CFunGen.pFunGen.pSysComInterno.InfoOperadorParaRodapes
    End Function

    ''' <summary>
    ''' Walks the controls depth-first and collects each one's late-bound InfoPermissao text;
    ''' controls without it throw and count as empty. Each level adds two spaces, and continuation
    ''' lines that start with two spaces get the current indent as well. Only ContainerControl
    ''' children are descended into.
    ''' </summary>
    Private Shared Function InfoPermissoes(ByVal objContainer As ContainerControl, ByVal sNivel As String) As String
        Try
            Dim sResult As String = ""
            Dim sPermissoes As String = ""
            For Each c As Object In objContainer.Controls
                Try
                    sPermissoes = c.InfoPermissao
                Catch ex As Exception
                    sPermissoes = ""
                End Try
                If Not sPermissoes = "" Then sResult &= sNivel & sPermissoes.Replace(vbCrLf & "  ", vbCrLf & sNivel & "  ") & vbCrLf
                If TypeOf c Is ContainerControl Then
                    sResult &= InfoPermissoes(c, sNivel & "  ")
                End If
            Next
            InfoPermissoes = sResult
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function
    ''' <summary>
    ''' The collected text is shown in a frmAlertError titled with the form's text.
    ''' </summary>
    Public Shared Sub MostraInfoPermissoes(ByVal objForm As Form)
        Dim sMsg As String = InfoPermissoes(objForm, "")
        Dim oMsg As New frmAlertError("Permissões da Janela " & objForm.Text, sMsg)
    End Sub

    ''' <summary>
    ''' Makes a control tree read-only by trial: the listed container types are recursed into, other
    ''' controls get ReadOnly set late-bound, if that fails they get Locked and gray colors, and if
    ''' that fails too, checkboxes and radio buttons are disabled while others stay as they are.
    ''' </summary>
    Public Shared Sub SetaReadOnlyForm(ByRef oForm As Control)
        Try
            For Each c As Object In oForm.Controls
                Try
                    If TypeOf (c) Is prLista Or TypeOf (c) Is prFrame Or TypeOf (c) Is Panel Or TypeOf (c) Is TabControl Or TypeOf (c) Is PictureBox Then
                        Dim o As Control = CType(c, Control)
                        SetaReadOnlyForm(o)
                        c = o
                    Else
                        c.ReadOnly = True
                    End If
                Catch ex As Exception
                    Try
                        c.Locked = True
                        c.BackColor = System.Drawing.SystemColors.ButtonFace
                        c.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
                    Catch exp As Exception
                        If TypeOf c Is CheckBox Then
                            c.Enabled = False
                        ElseIf TypeOf c Is RadioButton Then
                            c.Enabled = False
                        End If
                    End Try
                End Try
            Next
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Sub
    ''' <summary>
    ''' Wraps the COM path service: each method asks it for a folder by category and key, and
    ''' callers append file names to the result directly.
    ''' </summary>
    Public Class CPaths
        Private moPath As ObveTra.CPaths
        ''' <summary>
        ''' Entry returned by ListaModulosInstalados: file name, folder and a kind label,
        ''' "Executável" for executables and a second label for DLL modules.
        ''' </summary>
        Public Structure tpModuloInstalado
            Public Nome As String
            Public Caminho As String
            Public Tipo As String
        End Structure
        Public Sub New()
            moPath = CreateObject("ObveTra.CPaths")
        End Sub
        Public Function CaminhoModulo(ByVal sProductName As String) As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, sProductName)
        End Function
        Public Function CaminhoServidorComponentes() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "SERVCOMP")
        End Function
        Public Function CaminhoAutomodulosLocais() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "AMLOCAL")
        End Function
        Public Function CaminhoAutomodulosRemotos() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "SERVDOTNET")
        End Function
        Public Function CaminhoComponentesCompartilhados() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidComponentesCompartilhados, "")
        End Function
        Public Function CaminhoD1() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "D1")
        End Function
        Public Function CaminhoTELTALIX() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "TELTALIX")
        End Function
        Public Function CaminhoRelatorios() As String
            Return moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "REPORTS")
        End Function
        ''' <summary>
        ''' Appends the help subfolder to the D1 folder, so that folder is expected to end with a
        ''' separator.
        ''' </summary>
        Public Function CaminhoAjuda() As String
            Return CaminhoD1() & "Ajuda\"
        End Function

        Public Sub SalvaCaminhoModulo(ByVal sProductName As String, ByVal sCaminho As String)
            moPath.GravaCaminho(ObveTra.GIDpaths.gidModulo, sCaminho, sProductName)

        End Sub

        ''' <summary>
        ''' Opens the error log from the D1 folder in Notepad; a missing log raises an exception
        ''' saying the log is empty.
        ''' </summary>
        Public Sub AbreLogErros()
            Const sArquivo As String = "prgiderr.log"
            Dim sPath As String
            sPath = CaminhoD1() & sArquivo
            If File.Exists(sPath) Then
                Shell("Notepad " & sPath, AppWinStyle.NormalFocus)
            Else
                Throw (New Exception("LOG de Erros está zerado!"))
            End If
        End Sub

        ''' <summary>
        ''' Launches the version manager from its configured folder with the system acronym as
        ''' argument and returns True; a missing executable raises an exception naming the expected
        ''' path.
        ''' </summary>
        Public Function ExecutaGVP(ByVal sSiglaSist As String) As Boolean
            Dim sPath As String

            sPath = moPath.RetornaCaminho(ObveTra.GIDpaths.gidModulo, "GVP")
            sPath &= "GVP.EXE"
            If File.Exists(sPath) Then
                Shell(sPath & " " & sSiglaSist, AppWinStyle.NormalFocus)
                Return True
            Else
                Throw (New Exception("Gerenciador de Versões não encontrado!" & vbCrLf & _
                                        "Verifique a existência do arquivo: " & vbCrLf & sPath & vbCrLf & _
                                        "Em caso de dúvidas, contate a TELTALIX."))
            End If
        End Function

        ''' <summary>
        ''' Asks the path service for the known modules (row 0 names, row 1 folders, column 0
        ''' skipped) and keeps the installed ones. A module whose name.exe exists is listed as an
        ''' executable; otherwise its folder is scanned once for prp*.DLL files, each listed with
        ''' its full path as the name. sExcl holds scanned folders between '#' marks so a shared
        ''' folder is not listed twice.
        ''' </summary>
        Public Function ListaModulosInstalados() As List(Of tpModuloInstalado)
            Try
                Dim aMods(,) As Object
                Dim oModInst As tpModuloInstalado
                Dim nModuloExe As String
                Dim x As Integer, sExcl As String

                ListaModulosInstalados = New List(Of tpModuloInstalado)
                sExcl = "#"
                ' The array goes to the COM method already sized with two rows for it to fill.
                ReDim aMods(1, 0)
                moPath.ListaCaminhos(aMods)
                For x = 1 To UBound(aMods, 2)
                    If moPath.ModuloInstalado(aMods(0, x)) Then
                        nModuloExe = aMods(1, x) & aMods(0, x) & ".exe"
                        If IO.File.Exists(nModuloExe) Then
                            oModInst = New tpModuloInstalado()
                            oModInst.Nome = aMods(0, x) & ".exe"
                            oModInst.Caminho = aMods(1, x)
                            oModInst.Tipo = "Executável"
                            ListaModulosInstalados.Add(oModInst)
                        ElseIf Not sExcl.Contains("#" & aMods(1, x) & "#") Then
                            sExcl &= aMods(1, x) & "#"
                            ' Dir with a pattern starts a scan and Dir() without arguments returns
                            ' the next match, until it returns "".
                            nModuloExe = Dir(aMods(1, x) & "prp*.DLL")
                            Do While Not nModuloExe = ""
                                If InStr(UCase(nModuloExe), ".DLL") > 0 Then
                                    nModuloExe = aMods(1, x) & nModuloExe
                                    oModInst = New tpModuloInstalado()
                                    oModInst.Nome = nModuloExe
                                    oModInst.Caminho = aMods(1, x)
                                    oModInst.Tipo = "PRSysGer"
                                    ListaModulosInstalados.Add(oModInst)

                                End If
                                nModuloExe = Dir()
                            Loop
                        End If
                    End If
                Next
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Function

    End Class

    ''' <summary>
    ''' Every operation works on the whole file: each call rereads it, edits the list of lines in
    ''' memory and, for writes, rewrites it all with the system default encoding.
    ''' </summary>
    Public Class ArquivoIni
        ''' <summary>
        ''' The INI file is read and written here as the Windows profile functions do: sections
        ''' "[name]" and lines "key=value", names without regard to case. A missing file reads as
        ''' empty and is created on the first write; its folder must exist.
        ''' </summary>
        Private Shared Function LeLinhas(ByVal sArquivoINI As String) As List(Of String)
            If File.Exists(sArquivoINI) Then Return New List(Of String)(File.ReadAllLines(sArquivoINI, System.Text.Encoding.Default))
            Return New List(Of String)
        End Function

        ''' <summary>
        ''' The index of the section's header line and the index just past its last line; -1 and
        ''' the end of the file when the section is missing.
        ''' </summary>
        Private Shared Sub LocalizaSecao(ByVal lstLinhas As List(Of String), ByVal sSecao As String, ByRef iInicio As Integer, ByRef iFim As Integer)
            ' Header lines are matched after trimming, with the name between the brackets trimmed
            ' and compared without case; only the first matching section is found, because the
            ' scan stops at the next header. Example: lines "[A]", "k=1", "[B]" searched for "a"
            ' give 0 and 2.
            iInicio = -1
            iFim = lstLinhas.Count
            For i As Integer = 0 To lstLinhas.Count - 1
                Dim sLinha As String = lstLinhas(i).Trim
                If sLinha.StartsWith("[") And sLinha.EndsWith("]") Then
                    If iInicio >= 0 Then
                        iFim = i
                        Exit For
                    End If
                    If String.Equals(sLinha.Substring(1, sLinha.Length - 2).Trim, sSecao, StringComparison.OrdinalIgnoreCase) Then iInicio = i
                End If
            Next
        End Sub

        ''' <summary>
        ''' A key line needs '=' after at least one character; the text before it, trimmed, is
        ''' compared without case, so "=x" or a line without '=' never matches.
        ''' </summary>
        Private Shared Function EhChave(ByVal sLinha As String, ByVal sChave As String) As Boolean
            Dim iIgual As Integer = sLinha.IndexOf("="c)
            Return iIgual > 0 AndAlso String.Equals(sLinha.Substring(0, iIgual).Trim, sChave, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>
        ''' Returns the text after the first '=' of the first matching key in the section, or the
        ''' default when the file, section or key is missing. Either result is cut to 499 characters
        ''' and then trimmed, so "k = value " reads as "value".
        ''' </summary>
        Public Shared Function Le(ByVal sSecao As String, ByVal sChave As String, ByVal sArquivoINI As String, Optional ByVal sValorDefault As String = "") As String
            Try
                Dim lstLinhas As List(Of String) = LeLinhas(sArquivoINI)
                Dim iInicio, iFim As Integer
                Dim sValor As String = sValorDefault
                LocalizaSecao(lstLinhas, sSecao, iInicio, iFim)
                For i As Integer = iInicio + 1 To iFim - 1
                    ' When the section is missing iInicio is -1 and the loop would scan from the
                    ' top, so the iInicio test keeps lines outside any section from matching.
                    If iInicio >= 0 AndAlso EhChave(lstLinhas(i), sChave) Then
                        sValor = lstLinhas(i).Substring(lstLinhas(i).IndexOf("="c) + 1)
                        Exit For
                    End If
                Next
                If sValor.Length > 499 Then sValor = sValor.Substring(0, 499)
                Return sValor.Trim()
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Function

        ''' <summary>
        ''' The key is written exactly as given, untrimmed, followed by '=' and the value unchanged.
        ''' </summary>
        Public Shared Sub Grava(ByVal sSecao As String, ByVal sChave As String, ByVal sValor As String, ByVal sArquivoINI As String)
            Try
                ' The key is replaced where it stands, or added at the end of its section; a
                ' missing section is added at the end of the file.
                Dim lstLinhas As List(Of String) = LeLinhas(sArquivoINI)
                Dim iInicio, iFim As Integer
                LocalizaSecao(lstLinhas, sSecao, iInicio, iFim)
                ' A new header is appended, and the key then goes right after it.
                If iInicio < 0 Then
                    lstLinhas.Add("[" & sSecao & "]")
                    iInicio = lstLinhas.Count - 1
                    iFim = lstLinhas.Count
                End If
                Dim iLinha As Integer = -1
                For i As Integer = iInicio + 1 To iFim - 1
                    If EhChave(lstLinhas(i), sChave) Then
                        iLinha = i
                        Exit For
                    End If
                Next
                If iLinha >= 0 Then
                    lstLinhas(iLinha) = sChave & "=" & sValor
                Else
                    ' Blank lines closing the section stay after the new key.
                    Do While iFim - 1 > iInicio AndAlso lstLinhas(iFim - 1).Trim = ""
                        iFim -= 1
                    Loop
                    ' Example: "[A]", "k=1", "", "[B]" gives an end of 3, moved back to 2 over the
                    ' blank line, so the new key lands after "k=1" and the blank line stays before
                    ' "[B]".
                    lstLinhas.Insert(iFim, sChave & "=" & sValor)
                End If
                ' File errors, such as a missing folder, come back as a wrapped exception.
                File.WriteAllLines(sArquivoINI, lstLinhas, System.Text.Encoding.Default)
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Sub

        ''' <summary>
        ''' Removes every line of the section but keeps its header; a missing section is added as an
        ''' empty header, so the file is written in both cases.
        ''' </summary>
        Public Shared Sub LimpaSecao(ByVal sSecao As String, ByVal sArquivoINI As String)
            Try
                Dim lstLinhas As List(Of String) = LeLinhas(sArquivoINI)
                Dim iInicio, iFim As Integer
                LocalizaSecao(lstLinhas, sSecao, iInicio, iFim)
                If iInicio < 0 Then
                    lstLinhas.Add("[" & sSecao & "]")
                Else
                    lstLinhas.RemoveRange(iInicio + 1, iFim - iInicio - 1)
                End If
                File.WriteAllLines(sArquivoINI, lstLinhas, System.Text.Encoding.Default)
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Returns the last i characters, or the string itself when i is at least its length or it is
    ''' empty. Example: ("12345", 2) gives "45"; a negative i makes Substring throw.
    ''' </summary>
    Public Shared Function strRight(ByVal s As String, ByVal i As Integer) As String
        If i >= s.Length Or s.Length < 1 Then
            Return s
        End If
        Return s.Substring(s.Length - i, i)
    End Function
    ''' <summary>
    ''' Hides the form first, then shows it either centered as a modal dialog or as an MDI child. A
    ''' main window flagged IsMdiVB6 is replaced by its pMdiVB6 object as parent. If setting the
    ''' parent or showing fails, the form falls back to a centered modal dialog.
    ''' </summary>
    Public Shared Sub ShowForm(ByVal janela As Object, ByVal modal As Boolean, Optional ByVal janelaMDI As Object = Nothing)
        Try
            Dim frm As Form = janela
            frm.Visible = False
            If modal Then
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
            Else
                Try
                    Dim oMDI As Object
                    oMDI = janelaMDI
                    If TypeOf janelaMDI Is frmMDIpadrao Then
                        If CType(janelaMDI, frmMDIpadrao).IsMdiVB6 Then
                            oMDI = CType(janelaMDI, frmMDIpadrao).pMdiVB6
                        End If
                    End If
                    frm.MdiParent = oMDI
                    frm.StartPosition = FormStartPosition.WindowsDefaultLocation
                    frm.Show()
                Catch ex As Exception
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.ShowDialog()
                End Try
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub
    ''' <summary>
    ''' Each call creates a new COM transaction object and hands it the caller's object wrapped in
    ''' CTransacaoCOM, whose fields are filled from sEntrada.
    ''' </summary>
    Public Shared Sub MainframeStringToCampo(ByRef oTrans As Object, ByVal sEntrada As String)
        Dim CMF As ObveTra.CMfTransacao = CreateObject("ObveTra.CMfTransacao")
        CMF.StringToCampo(New CTransacaoCOM(oTrans), sEntrada)
    End Sub
    ''' <summary>
    ''' The reverse direction: a new COM transaction object turns the wrapped object's fields into
    ''' one string.
    ''' </summary>
    Public Shared Function MainframeCampoToString(ByRef sClasse As Object) As String
        Dim CMF As ObveTra.CMfTransacao = CreateObject("ObveTra.CMfTransacao")
        Return CMF.CampoToString(New CTransacaoCOM(sClasse))
    End Function
    ''' <summary>
    ''' Delegates to a new CImpressao built with False, passing the frames on as given.
    ''' </summary>
    Public Shared Sub ImprimirFrames(ByVal sTitulo As String, ByVal oForm As Form, ByVal bPreview As Boolean, ByVal ParamArray oFrames() As Object)
        Try
            Dim oFrame As New CImpressao(False)
            oFrame.ImprimirFrames(oForm, bPreview, oFrames)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Trims the text and removes every character listed in sMask; with no mask, ",." is used for
    ''' numbers and "&amp;:" otherwise, and a blank numeric value becomes "0". Example: "1.234,56"
    ''' with the numeric default gives "123456".
    ''' </summary>
    Public Shared Function TiraMascara(ByVal sValor As String, Optional ByVal bNumerico As Boolean = True, Optional ByVal sMask As String = "") As String
        Try
            Dim x As Short

            sValor = Trim(sValor)
            If sMask = "" Then
                If bNumerico = True Then
                    sMask = ",."
                Else
                    sMask = "&:"
                End If
            End If

            If bNumerico = True Then
                If sValor = "" Then
                    sValor = "0"
                End If
            End If
            For x = 0 To Len(sMask) - 1
                sValor = sValor.Replace(sMask.Substring(x, 1), "")
            Next
            Return sValor
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Function

End Class
