Namespace My
Partial Class MyApplication

    ''' <summary>
    ''' The API copies the key's value, or lpDefault when the key or file is missing, truncated to
    ''' fit nSize characters.
    ''' </summary>
    Private Declare Auto Function GetPrivateProfileString Lib "Kernel32" (ByVal lpAppName As String, _
                    ByVal lpKeyName As String, _
                    ByVal lpDefault As String, _
                    ByVal lpReturnedString As System.Text.StringBuilder, _
                    ByVal nSize As Integer, _
                    ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Adds a trailing backslash when missing, e.g. "D:\Lib" gives "D:\Lib\", and "D:\Lib\" stays
    ''' unchanged.
    ''' </summary>
    Private Function LeArquivoINI(ByVal sSecao As String, ByVal sChave As String, Optional ByVal sValorDefault As String = "") As String
        Try
            ' tamanho máximo string
            Dim iTamanhoMaxStr As Integer = 500
            Dim sConteudo As System.Text.StringBuilder = New System.Text.StringBuilder(iTamanhoMaxStr)
            GetPrivateProfileString(sSecao, sChave, sValorDefault, sConteudo, iTamanhoMaxStr, Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\TELTALIX\D1\Comum\PRCaminhos.INI")

            ' The trailing backslash is added only when missing; the Catch rethrows any error with the
            ' same message and the original as inner exception.
            Return sConteudo.ToString.Trim() & IIf(sConteudo.ToString.Trim.EndsWith("\"), "", "\")
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' -----------------------------------------------------------------------------------------
    '''<Summary>
    ''' Função e evento destinados a resolver a "situação TI", onde as dlls de referência não 
    ''' são mais localizáveis sem o GAC (ou outro arquivo de configuração).
    ''' Desde a Junho/2010, não estamos rodando no GAC, por este motivo não instalamos as DLLs
    ''' de apoio no GAC. Por causa disso, se a dll não é achada, tentamos resolvê-la apontada
    ''' para o diretório correto: \Executaveis\STR\filesdotnet.
    '''<Summary>
    ''' -----------------------------------------------------------------------------------------
    Public Function MyResolveEventHandler(sender As Object, args As System.ResolveEventArgs) As [Object]
        ' A DLL procurada com a extensão .DLL
        Dim bIsResolved As [Boolean] = True
        Dim PathAsb As String = ""
        Dim NomeDll = args.Name.Split(New Char() {","c})(0) + ".DLL"
        Console.Out.WriteLine("Resolvendo " + NomeDll + "...")

        PathAsb = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\TELTALIX\D1\Comum\Componentes\" + NomeDll

        ' The folders are tried in this order and the first existing file wins.
        If (System.IO.File.Exists(PathAsb) = False) Then
            PathAsb = "C:\TELTALIX\ddes\des\str\genericos\VBNET\Automodulos\" + NomeDll
            If (System.IO.File.Exists(PathAsb) = False) Then
                PathAsb = "C:\TELTALIX\ddes\des\str\genericos\VBNET\Automodulos\" + NomeDll
                If (System.IO.File.Exists(PathAsb) = False) Then
                    PathAsb = "\\servidor.example\executaveis\STR\filesdotnet\" + NomeDll
                    If (System.IO.File.Exists(PathAsb) = False) Then
                        PathAsb = "\\servidor.example\executaveis\STR\files\" + NomeDll
                        If (System.IO.File.Exists(PathAsb) = False) Then
                            ' PathAsb still holds the last path tried; returning Nothing leaves
                            ' the load failure to the runtime.
                            bIsResolved = False
                            Console.Out.WriteLine("Não achou. Última tentativa: " + PathAsb)
                        End If
                    End If
                End If
            End If
        End If
        Console.Out.WriteLine(PathAsb)

        If bIsResolved = True Then
            ' Loading from bytes leaves the file unlocked, but the loaded assembly has no location
            ' on disk, so its Location is an empty string.
            Return System.Reflection.Assembly.Load(System.IO.File.ReadAllBytes(PathAsb))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Every error is swallowed so that a failed cleanup never stops shutdown.
    ''' </summary>
    Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
        Dim f As String

        Try
            'Kill de arquivos
            For Each f In My.Computer.FileSystem.GetFiles(ZALVORO.CGpnGen.PastaTemp)
                If f.Contains(IO.Path.DirectorySeparatorChar & "PRTmp" & IO.Path.DirectorySeparatorChar & "~") Then
                    ' The match on "PRTmp/~" is case-sensitive, while the extension test is not
                    ' because of ToUpper.
                    If Not f.Substring(f.Length - 4, 4).ToUpper.Equals(".TMP") Then
                        Try
                            ' A file still in use fails here and is skipped; the loop goes on with
                            ' the next file.
                            Kill(f)
                        Catch exErase As Exception

                        End Try
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
    End Sub

End Class
End Namespace
