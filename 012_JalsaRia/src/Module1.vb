''' <summary>
''' Shared helpers for the application: a SendMessage import with edit-control message codes,
''' character-set constants, global settings, accent stripping, and template-driven formatting of
''' object properties. PropriedadeFormatada pulls quoted property names out of a template, resolves
''' each through ObtemValor, and substitutes the values back, optionally formatted. ObtemValor walks
''' dotted property paths with CallByName. It can also translate the final value through an inline
''' code table (via BuscaDominio) or an external domain lookup. Each function catches any exception
''' and rethrows a new one with the same message, keeping the original as the inner exception.
''' </summary>
Module Module1

#Region "..::DllImports::.."

    ''' <summary>
    ''' Declared Auto, so the Unicode or ANSI entry point is chosen by the platform and the String
    ''' lparam is marshalled to match; used with the WM_ codes below.
    ''' </summary>
    Public Declare Auto Function SendMessage Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wparam As Integer, ByVal lparam As String) As IntPtr

#End Region

#Region "..::Constantes::.."

    Public Const gsNros As String = "0123456789"
    Public Const gsABCMai As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Public Const gsABCMin As String = "abcdefghijklmnopqrstuvwxyz"
    ''' <summary>
    ''' The accented sets hold the same letters that TiraAcento maps to unaccented forms.
    ''' </summary>
    Public Const gsAcenMai As String = "ÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÕÖÙÚÛÜÇÑÝ"
    Public Const gsAcenMin As String = "àáâãäåèéêëìíîïòóôõöùúûüçñý"
    Public Const gsCaracEspMotorCambio As String = "-*"
    Public Const gsCaracEspMarca As String = " ./&-'´,()ºª:;"
    Public Const gsCaracEspNome As String = " ./&-'´,"
    Public Const gsRTB As String = "PROVISORIO"
    Public Const gsCaracEspObservacoes As String = " ./&-'´,()ºª:;"

    ''' <summary>
    ''' Standard Windows clipboard and undo messages (0x300 to 0x304), passed as wMsg to
    ''' SendMessage.
    ''' </summary>
    Public Const WM_CUT As Integer = 768
    Public Const WM_COPY As Integer = 769
    Public Const WM_PASTE As Integer = 770
    Public Const WM_CLEAR As Integer = 771
    Public Const WM_UNDO As Integer = 772

#End Region

#Region "Variábles Gerais"
    Public gsTituloMensagens As String = "JalsaRia"
    Public goMDI As frmMDIpadrao
    ''' <summary>
    ''' Defaults to column editing.
    ''' </summary>
    Public gTipoEdicaoPrList As enTipoEdicaoPrList = enTipoEdicaoPrList.Colunas
    ''' <summary>
    ''' Menus and Menus_Padrao share the value 1, so they compare equal and converting 1 back to a
    ''' name may yield either.
    ''' </summary>
    Public Enum enTipoEdicaoPrList
        Colunas = 0
        Menus = 1
        Menus_Padrao = 1
        Menus_Personalizado = 2
    End Enum
#End Region

#Region "..::Funções Texto  Gerais::.."
    ''' <summary>
    ''' Builds the result one character at a time through TiraAcento, so the output has the same
    ''' length as the input; for example "Ação" becomes "Acao".
    ''' </summary>
    Public Function TiraAcentoTexto(ByVal sTexto As String) As String

        Try

            Dim sRetorno As String = ""
            Dim sCaracter As String

            ' For Each over a String yields Char values, each converted here to a one-character
            ' String.
            For Each sCaracter In sTexto
                sRetorno = sRetorno & TiraAcento(sCaracter)
            Next

            Return sRetorno

        Catch ex As Exception
            ' The new exception keeps the message and the original as InnerException, but callers
            ' see a plain Exception type.
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Tira os acentos do Texto e coloca correspondente ACII sem acento
    ''' </summary>
    ''' <param name="sCaracter"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function TiraAcento(ByVal sCaracter As String) As String
        Try

            ' Only the exact single characters listed match; any other input, including longer
            ' strings, is returned unchanged.
            Select Case sCaracter
                Case "À", "Á", "Â", "Ã", "Ä", "Å"
                    Return "A"
                Case "È", "É", "Ê", "Ë"
                    Return "E"
                Case "Ì", "Í", "Î", "Ï"
                    Return "I"
                Case "Ò", "Ó", "Ô", "Õ", "Ö"
                    Return "O"
                Case "Ù", "Ú", "Û", "Ü"
                    Return "U"
                Case "Ç"
                    Return "C"
                Case "Ñ"
                    Return "N"
                Case "Ý"
                    Return "Y"

                Case "à", "á", "â", "ã", "ä", "å"
                    Return "a"
                Case "è", "é", "ê", "ë"
                    Return "e"
                Case "ì", "í", "î", "ï"
                    Return "i"
                Case "ò", "ó", "ô", "õ", "ö"
                    Return "o"
                Case "ù", "ú", "û", "ü"
                    Return "u"
                Case "ç"
                    Return "c"
                Case "ñ"
                    Return "n"
                Case "ý"
                    Return "y"

                Case Else
                    Return sCaracter
            End Select

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#Region "Funções de Identificação e Formatação"
    '*********************************************
    'Atributos e Métodos Relacionados ao Strings
    Public Function PropriedadeFormatada(ByVal oOBJ As Object, ByVal sFormato As String, Optional ByVal sMascara As String = "") As String

        Try

            Dim iIni As Integer = 0
            Dim iFim As Integer = 0
            Dim sValor As String = ""
            Dim oDataName As New List(Of String)
            Dim oFormato As New List(Of String)
            ' A mask holds one format per quoted name, separated by the same literal character
            ' that follows that name in sFormato.
            Dim bTemMascara As Boolean = (sMascara <> "")

            sValor = sFormato
            ' Each pass takes the next name between a pair of single quotes, drops the consumed
            ' text and looks ahead for another quote; the loop ends when none remains, so sFormato
            ' is expected to hold at least one quoted name.
            Do While iIni <> -1
                iIni = sValor.IndexOf("'", 0)
                iFim = sValor.IndexOf("'", iIni + 1)
                iIni = iIni + 1
                oDataName.Add(sValor.Substring(iIni, iFim - iIni))
                sValor = sValor.Substring(iFim + 1)
                iIni = sValor.IndexOf("'", 0)
                ' The first character after the closing quote is the separator searched for in the
                ' mask; mask text before it is this name's format, and the last name takes
                ' whatever mask is left. Example: "'Codigo'/'Ano'" with mask "000/0000" gives
                ' formats "000" and "0000".
                If bTemMascara Then
                    If sValor.Trim.Length > 0 Then
                        oFormato.Add(sMascara.Substring(0, sMascara.IndexOf(sValor.Substring(0, 1))))
                        sMascara = sMascara.Substring(sMascara.IndexOf(sValor.Substring(0, 1)) + 1)
                    Else
                        oFormato.Add(sMascara)
                    End If
                End If
            Loop

            sValor = sFormato
            ' Formats pair with names by position, and Replace fills every occurrence of a quoted
            ' name. Continuing the example, Codigo 7 and Ano 24 give "007/0024".
            For iIni = 0 To oDataName.Count - 1
                If bTemMascara Then
                    sValor = sValor.Replace("'" & oDataName.Item(iIni) & "'", Format(ObtemValor(oDataName.Item(iIni), oOBJ), oFormato.Item(iIni)))
                Else
                    ' Without a mask, the Object from ObtemValor is converted to String
                    ' implicitly.
                    sValor = sValor.Replace("'" & oDataName.Item(iIni) & "'", ObtemValor(oDataName.Item(iIni), oOBJ))
                End If
            Next iIni


            Return sValor
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns the property value, or "" when the object or the value is Nothing; with
    ''' sTabelaDominio the value is replaced by its domain description.
    ''' </summary>
    Public Function ObtemValor(ByVal sDataName As String, ByVal oOBJ As Object, Optional ByVal sTabelaDominio As String = "", Optional ByVal bMostrarCodigoDominio As Boolean = False, Optional ByVal oTrataBD As ObveTra.GDDtrataBD = Nothing) As Object

        Dim sContainer As String = ""
        Dim oRetorno As Object

        Try

            If oOBJ Is Nothing Then Return ""
            oRetorno = Nothing

            ' A dotted path is resolved by reading the first segment and recursing on the rest, so
            ' "Cliente.Nome" reads Cliente, then Nome; a Nothing intermediate object returns "" at
            ' the start of the next call.
            If sDataName.Contains(".") Then
                sContainer = sDataName.Substring(0, sDataName.IndexOf("."))
                sDataName = sDataName.Substring(sDataName.IndexOf(".") + 1)
                oOBJ = CallByName(oOBJ, sContainer, CallType.Get)
                Return ObtemValor(sDataName, oOBJ, sTabelaDominio, bMostrarCodigoDominio, oTrataBD)
            Else
                ' CallByName is late-bound, so a missing property fails only at run time and is
                ' rewrapped below.
                oRetorno = CallByName(oOBJ, sDataName, CallType.Get)
            End If

            If oRetorno Is Nothing Then Return ""

            If sTabelaDominio <> "" Then
                ' A table containing both "=" and "|" is an inline list such as "1=Sim|2=Não".
                ' Anything else names a table for oTrataBD, and the value must convert with CInt.
                If sTabelaDominio.Contains("=") And sTabelaDominio.Contains("|") Then
                    ' With bMostrarCodigoDominio the code is prefixed, so value 2 above yields "2
                    ' - Não", and an unlisted code yields "2 - ".
                    oRetorno = IIf(bMostrarCodigoDominio, oRetorno.ToString & " - ", "") & BuscaDominio(sTabelaDominio, oRetorno.ToString)
                Else
                    If oTrataBD Is Nothing Then Throw New Exception("Utilize na inicialização do formulário a rotina prLista.SetTrataBD(ByRef oTrataBD As ObveTra.GDDtrataBD) informando o objeto TrataBD do automódulo.")
                    oRetorno = IIf(bMostrarCodigoDominio, oRetorno.ToString & " - ", "") & oTrataBD.DescrDominio(sTabelaDominio, CInt(oRetorno))
                End If
            End If

            If oRetorno Is Nothing Then oRetorno = ""

            Return oRetorno

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Function BuscaDominio(ByVal sTabDominio As String, ByVal sValor As String) As String

        Dim sTabs() As String
        Dim sRetorno As String
        Dim sSelect() As String

        Try

            sRetorno = ""
            sTabs = Split(sTabDominio, "|")
            ' A table with no "|" splits into a single entry and is never searched, returning "".
            If sTabs.Length > 1 Then
                For Each sTab As String In sTabs
                    sSelect = Split(sTab, "=")
                    ' Entries without exactly one "=" are skipped; the first entry whose code
                    ' equals sValor wins, and no match returns "".
                    If sSelect.Length = 2 Then
                        If sSelect(0) = sValor Then
                            sRetorno = sSelect(1)
                            Return sRetorno
                        End If
                    End If
                Next
            End If
            Return sRetorno

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

#End Region

End Module
