' Stand-in for the look-ups of PRInfraStr.Util (the PRInfraStr framework is not in this tree):
' infractions, units, municipalities and countries by code, read from the program's domain tables
' (the local database of the GDD, GDDtrataBD.AbrePRBanco), government bodies from the COM server's
' CSitGen, and the SIT parameters of the operator.
' A code that is not in the tables (or a table the database lacks) gives Nothing.
Namespace Util

    Friend Module Dominios

        ''' <summary>
        ''' The row of table sTabela whose column sColCodigo holds lCodigo, as column → value; Nothing
        ''' when there is none. The whole table is read and the code compared here, so no value goes
        ''' into the SQL.
        ''' </summary>
        Friend Function BuscaLinha(ByVal sTabela As String, ByVal sColCodigo As String, ByVal lCodigo As Long, ByVal ParamArray sColunas() As String) As Dictionary(Of String, String)
            Dim oBanco As ObveTra.PRDataBase = JalsaRia.CFunGen.pSysComInterno.CreateGDD().CreateNewTrataBD().AbrePRBanco(CType(99, ObveTra.enTipoMDB))
            Dim oRS As Object
            Try
                oRS = oBanco.OpenPRRecordSet("SELECT * FROM " & sTabela)
            Catch ex As Exception
                Return Nothing
            End Try
            Try
                Do While Not oRS.EOF
                    If Val(oRS.Fields(sColCodigo).Value & "") = lCodigo Then
                        Dim oLinha As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                        For Each sCol As String In sColunas
                            oLinha(sCol) = CStr(oRS.Fields(sCol).Value & "")
                        Next
                        Return oLinha
                    End If
                    oRS.MoveNext()
                Loop
                Return Nothing
            Finally
                oRS.CloseRSet()
            End Try
        End Function

    End Module

    Namespace Infracoes

        ''' <summary>
        ''' Kinds of body a SitLocalizaOrgao searches.
        ''' </summary>
        Public Enum TiposDeOrgao
            Nenhum = 0
            OrgaoAutuador = 1
            OrgaoFiscalizador = 2
            OrgaoTransito = 3
        End Enum

        Public Class FunSit

            ''' <summary>
            ''' The infraction of that code (table INFRACOES), or Nothing.
            ''' </summary>
            Public Shared Function BuscarInfracao(ByVal lCodigo As Long) As ED.InfracaoED
                Dim oLinha = BuscaLinha("INFRACOES", "Codigo", lCodigo, "Abrev", "Amp_Legal")
                If oLinha Is Nothing Then Return Nothing
                Return New ED.InfracaoED With {.Codigo = CInt(lCodigo), .Abreviatura = oLinha("Abrev"), .AmparoLegal = oLinha("Amp_Legal")}
            End Function

            ''' <summary>
            ''' The unit of measurement of that code (table UNIDADEMEDIDA); a code not there gives a
            ''' unit with no text, so the measure shows alone.
            ''' </summary>
            Public Shared Function BuscarUnidade(ByVal lCodigo As Long) As ED.UnidadeED
                Dim oLinha = BuscaLinha("UNIDADEMEDIDA", "codigo", lCodigo, "descricao")
                Return New ED.UnidadeED With {.Codigo = CInt(lCodigo), .Unidade = If(oLinha Is Nothing, "", oLinha("descricao"))}
            End Function

            ''' <summary>
            ''' The body of that code (the COM server's CSitGen, table ORGAOS), among the bodies that issue
            ''' tickets for TiposDeOrgao.OrgaoAutuador and among all for the other kinds; Nothing when
            ''' there is none.
            ''' </summary>
            Public Shared Function BuscaDadosOrgao(ByVal eTipo As TiposDeOrgao, ByVal lCodigo As Long) As ED.OrgaoED
                Dim oSitGen As Object = JalsaRia.CFunGen.pSysComInterno.CreateGDD().CreateTrataBD().CreateCSitGen()
                Dim aElem As Array = Nothing
                If oSitGen.LocalizarOrgaoPorCodigo(If(eTipo = TiposDeOrgao.OrgaoAutuador, ObveTra.enTipoOrgao.Autuador, ObveTra.enTipoOrgao.Todos), aElem, CInt(lCodigo)) = 0 Then Return Nothing
                Return New ED.OrgaoED With {.CodOrgao = CInt(lCodigo), .NomeOrgao = CStr(aElem.GetValue(2, 1))}
            End Function

            ''' <summary>
            ''' The operator's SIT parameters. The system that keeps them can't be had: the code of the
            ''' operator's body comes from the appSettings key "PRInfraStr.OperCodOat" (0 when unset).
            ''' </summary>
            Public Shared ReadOnly Property getParametros() As ParametrosSIT
                Get
                    Return New ParametrosSIT
                End Get
            End Property

        End Class

        Public Class ParametrosSIT
            Public ReadOnly Property OperCodOat() As Integer
                Get
                    Return CInt(Val(System.Configuration.ConfigurationManager.AppSettings("PRInfraStr.OperCodOat") & ""))
                End Get
            End Property
        End Class

        Namespace ED
            Public Class InfracaoED
                Public Property Codigo As Integer
                Public Property Abreviatura As String
                Public Property AmparoLegal As String
            End Class

            Public Class UnidadeED
                Public Property Codigo As Integer
                Public Property Unidade As String = ""
            End Class

            Public Class OrgaoED
                Public Property CodOrgao As Integer
                Public Property NomeOrgao As String
            End Class
        End Namespace

    End Namespace

    Namespace Enderecos

        Public Class FunEnd

            ''' <summary>
            ''' The municipality of that code (table MUNICIPIO), or Nothing.
            ''' </summary>
            Public Shared Function ConsultaMunicipioCEP(ByVal lCodigo As Long) As ED.MunicipioED
                Dim oLinha = BuscaLinha("MUNICIPIO", "COD_MUNIC", lCodigo, "NOME_MUNICIPIO", "UF_MUNIC")
                If oLinha Is Nothing Then Return Nothing
                Return New ED.MunicipioED With {.CodigoMunicipio = CInt(lCodigo), .NomeMunicipio = oLinha("NOME_MUNICIPIO"), .UF = oLinha("UF_MUNIC")}
            End Function

            ''' <summary>
            ''' The country of that code (table PAIS), or Nothing.
            ''' </summary>
            Public Shared Function ConsultaPais(ByVal lCodigo As Long) As ED.PaisED
                Dim oLinha = BuscaLinha("PAIS", "codigo", lCodigo, "descricao")
                If oLinha Is Nothing Then Return Nothing
                Return New ED.PaisED With {.Codigo = CInt(lCodigo), .NomePais = oLinha("descricao")}
            End Function

        End Class

        Namespace ED
            Public Class MunicipioED
                Public Property CodigoMunicipio As Integer
                Public Property NomeMunicipio As String
                Public Property UF As String
            End Class

            Public Class PaisED
                Public Property Codigo As Integer
                Public Property NomePais As String
            End Class
        End Namespace

    End Namespace

    ''' <summary>
    ''' The program's folders.
    ''' </summary>
    Public Class Paths
        ''' <summary>
        ''' Folder for temporary files (created when missing), ending with a separator.
        ''' </summary>
        Public Shared Function CaminhoTemporarios() As String
            Dim sPasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "PRTmp")
            If Not IO.Directory.Exists(sPasta) Then IO.Directory.CreateDirectory(sPasta)
            Return sPasta & IO.Path.DirectorySeparatorChar
        End Function
    End Class

End Namespace

Namespace Controls
    Public Class FunCtrl
        ''' <summary>
        ''' Text colour of a control shown read-only.
        ''' </summary>
        Public Shared ReadOnly Property DefaultForeColorReadOnly() As Color
            Get
                Return SystemColors.GrayText
            End Get
        End Property
    End Class
End Namespace
