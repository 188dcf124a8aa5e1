' Loads plug-in DLLs by name and returns an instance of a type named after the file. It searches a
' fixed chain of directories supplied by CFunGen.CPaths. CarregaAutomodulo does the search and the
' instantiation. CarregaAutomoduloVB6 wraps that result in RetornoAM. CriaGeralPRP keeps a single
' CGeralVB6 wrapper per instance and sets the shared goMDI the first time it runs.
Imports System.IO

Public Class CAutoModulosNET

    Private moGeralPRPvb6 As CGeralVB6

    ''' <summary>
    ''' Callers reach the loaded object through the AM field or through the late-bound Modulo
    ''' property.
    ''' </summary>
    Public Function CarregaAutomoduloVB6(ByVal sNomeAutomodulo As String) As Object
        Dim oRet As New RetornoAM

        oRet.AM = CarregaAutomodulo(sNomeAutomodulo)

        CarregaAutomoduloVB6 = oRet
    End Function

    Public Function CarregaAutomodulo(ByVal sNomeAutomodulo As String) As Object
        Dim sCaminho As String
        Dim oAux
        Dim sNomeGeralAM As String
        Dim oCFGen As New CFunGen.CPaths
        Dim sNomeAM As String

        Try
            '----------------------------------------------
            sNomeAM = Replace(UCase(sNomeAutomodulo), ".DLL", "") & ".dll"

            ' The directories are tried in order and the first one holding the file wins. If none
            ' holds it, an exception names the module.
            sCaminho = oCFGen.CaminhoAutomodulosLocais & sNomeAM
            If Not File.Exists(sCaminho) Then
                sCaminho = oCFGen.CaminhoServidorComponentes & sNomeAM
                If Not File.Exists(sCaminho) Then
                    sCaminho = oCFGen.CaminhoAutomodulosRemotos & sNomeAM
                    If Not File.Exists(sCaminho) Then
                        sCaminho = oCFGen.CaminhoComponentesCompartilhados & sNomeAM
                        If Not File.Exists(sCaminho) Then
                            sCaminho = oCFGen.CaminhoModulo("CAF") & sNomeAM
                            If Not File.Exists(sCaminho) Then
                                Throw New Exception("Automódulo '" & sNomeAM & "' não cadastrado!")
                            End If
                        End If
                    End If
                End If
            End If
            '----------------------------------------
            sNomeGeralAM = Left(sNomeAM, sNomeAM.Length - 3) & "Geral"
            Console.Out.Write("carregando automodulo " & sNomeGeralAM & "...")
            oAux = Activator.CreateInstanceFrom(sCaminho, sNomeGeralAM).Unwrap
            ' If the instance cannot be converted to CGeralPRA, it is still returned, untyped.
            Try
                CarregaAutomodulo = CType(oAux, CGeralPRA)
                Console.Out.WriteLine("  ok")
            Catch ex As Exception
                Console.Out.WriteLine("  Ok(incompatível com JalsaRia.CGeralPRA")
                CarregaAutomodulo = oAux
            End Try
        Catch ex As Exception
            ' The path is appended to the message only once a candidate path has been assigned.
            If sCaminho <> "" Then
                Throw New Exception(ex.Message & vbNewLine & "Carregando automódulo: " & sCaminho, ex)
            Else
                Throw New Exception(ex.Message, ex)
            End If
        End Try

    End Function

    Public Function CriaGeralPRP(ByVal oGeralPRPvb6) As Object
        ' Only the first call wraps its argument and sets goMDI. Later calls return that same
        ' wrapper and ignore their argument.
        If moGeralPRPvb6 Is Nothing Then
            moGeralPRPvb6 = New CGeralVB6(oGeralPRPvb6)
            goMDI = moGeralPRPvb6.MDI
        End If
        CriaGeralPRP = moGeralPRPvb6
    End Function

    Public Sub Encerra()
    End Sub

    Public Class RetornoAM
        Public AM As Object
        Public ReadOnly Property Modulo()
            Get
                Return AM.Modulo
            End Get
        End Property
    End Class
End Class
