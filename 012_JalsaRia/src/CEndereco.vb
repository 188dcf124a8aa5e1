' Reads municipality data from a database and fills combo boxes with it. The database is reached
' lazily: pTrataBD is created from goMDI on first use, and pMDB opens the database through it.
' Both are cached for the life of the instance. ListarMunicCEP builds the list that both
' MontaComboMunicCEP overloads bind. DescrMunicCEP looks up a single municipality by code.
' EnderecoED carries code, name and state for each item.
Imports ObveTra
Imports EvraRia

Public Class CEndereco
    Private moTrataBD As GDDtrataBD
    Private moMDB As PRDataBase


    ''' <summary>
    ''' Created once per instance and bound to auxiliary module 'END' before pMDB ever uses it.
    ''' </summary>
    Private ReadOnly Property pTrataBD() As GDDtrataBD
        Get
            Try
                If moTrataBD Is Nothing Then
                    moTrataBD = goMDI.objSysCOM.CreateGDD.CreateNewTrataBD
                    moTrataBD.InicializaInfoModuloAuxiliar( _
                                            "END", 1)
                End If
                Return moTrataBD
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Opens the database once through pTrataBD and reuses it for every later query of this
    ''' instance.
    ''' </summary>
    Private ReadOnly Property pMDB() As PRDataBase
        Get
            Try
                If moMDB Is Nothing Then moMDB = pTrataBD.AbrePRBanco(CType(99, enTipoMDB))
                Return moMDB
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Binds the list as the data source. The display and value member strings must match
    ''' EnderecoED property names.
    ''' </summary>
    Public Sub MontaComboMunicCEP(ByRef objCombo As ComboBox, Optional ByVal sUF As String = "RS", _
                               Optional ByVal bAdicionarCodigoZERO As Boolean = True, _
                               Optional ByVal bSomenteRENAVAMmaiorZERO As Boolean = True, _
                               Optional ByVal bColunaCodRENAVAM As Boolean = False)
        Try
            Dim lstMunicipios As List(Of EnderecoED)
            lstMunicipios = ListarMunicCEP(sUF, bAdicionarCodigoZERO, bSomenteRENAVAMmaiorZERO, bColunaCodRENAVAM)
            objCombo.DataSource = lstMunicipios
            objCombo.DisplayMember = "NomeMunicipio"
            objCombo.ValueMember = "CodigoMunicipio"

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally

        End Try

    End Sub


    ''' <summary>
    ''' Uses the same list as the ComboBox overload, but prCombo receives the items as an array
    ''' through AddItem.
    ''' </summary>
    Public Sub MontaComboMunicCEP(ByRef objCombo As prCombo, Optional ByVal sUF As String = "RS", _
                                Optional ByVal bAdicionarCodigoZERO As Boolean = True, _
                                Optional ByVal bSomenteRENAVAMmaiorZERO As Boolean = True, _
                                Optional ByVal bColunaCodRENAVAM As Boolean = False)
        Try
            Dim lstMunicipios As List(Of EnderecoED)
            lstMunicipios = ListarMunicCEP(sUF, bAdicionarCodigoZERO, bSomenteRENAVAMmaiorZERO, bColunaCodRENAVAM)
            objCombo.AddItem(lstMunicipios.ToArray)
            objCombo.DisplayMember = "NomeMunicipio"
            objCombo.ValueMember = "CodigoMunicipio"

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    ''' <summary>
    ''' Builds one EnderecoED per MUNICIPIO row of the given state, sorted by name. When
    ''' bAdicionarCodigoZERO is set, a blank item with code 0 and an empty name comes first.
    ''' </summary>
    Private Function ListarMunicCEP(Optional ByVal sUF As String = "RS", _
                                 Optional ByVal bAdicionarCodigoZERO As Boolean = True, _
                                 Optional ByVal bSomenteRENAVAMmaiorZERO As Boolean = True, _
                                 Optional ByVal bColunaCodRENAVAM As Boolean = False) As List(Of EnderecoED)
        Dim oRS As PRRecordSet
        Dim oMunicED As EnderecoED
        Dim lstMunicipios As List(Of EnderecoED)
        Dim sSQL As String = ""

        Try
            lstMunicipios = New List(Of EnderecoED)
            If bAdicionarCodigoZERO Then lstMunicipios.Add(New EnderecoED)

            ' Single quotes in sUF are doubled so the value stays one SQL literal. 'RS' with the
            ' RENAVAM filter gives: where UF_MUNIC = 'RS' and COD_RENAVAM > 0 order by
            ' NOME_MUNICIPIO.
            sSQL = "Select NOME_MUNICIPIO, COD_MUNIC, COD_RENAVAM " & _
                    " from MUNICIPIO " & _
                    " where UF_MUNIC = '" & Replace(sUF, "'", "''") & "' "

            If bSomenteRENAVAMmaiorZERO Then sSQL &= " and COD_RENAVAM > 0 "
            sSQL &= " order by NOME_MUNICIPIO"

            oRS = pMDB.OpenPRRecordSet(sSQL)
            While Not oRS.EOF
                oMunicED = New EnderecoED
                ' Only code and name are filled here; UF stays unset in list items.
                oMunicED.CodigoMunicipio = oRS.Fields("COD_MUNIC").Value
                oMunicED.NomeMunicipio = oRS.Fields("NOME_MUNICIPIO").Value

                lstMunicipios.Add(oMunicED)
                oRS.MoveNext()
            End While

            Return lstMunicipios

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ' Closes the recordset whether reading succeeded or failed. oRS is Nothing if the
            ' query never opened.
            If oRS IsNot Nothing Then oRS.CloseRSet()
        End Try

    End Function

    ''' <summary>
    ''' Always returns an object. For a code of zero or less, or a code with no row, it keeps code
    ''' 0, an empty name and a Nothing UF.
    ''' </summary>
    Public ReadOnly Property DescrMunicCEP(ByVal iCodMunic As Integer) As EnderecoED
        Get
            Dim oRS As PRRecordSet
            Dim sSQL As String = ""

            Try
                DescrMunicCEP = New EnderecoED

                If iCodMunic > 0 Then
                    sSQL = "Select Nome_Municipio, Uf_Munic " & _
                            " from Municipio where COD_MUNIC = " & iCodMunic
                    oRS = pMDB.OpenPRRecordSet(sSQL)

                    If oRS.RecordCount > 0 Then
                        DescrMunicCEP.CodigoMunicipio = iCodMunic
                        ' Name and state are trimmed before being stored.
                        DescrMunicCEP.NomeMunicipio = Trim(oRS.Fields("Nome_Municipio").Value)
                        DescrMunicCEP.UF = Trim(oRS.Fields("Uf_Munic").Value)
                    End If
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If oRS IsNot Nothing Then oRS.CloseRSet()
            End Try
        End Get
    End Property

End Class

''' <summary>
''' Plain data holder: code defaults to 0 and name to an empty string, while UF has no default.
''' </summary>
Public Class EnderecoED
    Private m_CodMunic As Integer = 0
    Private m_NomeMunicipio As String = ""
    Private m_UF As String

    Public Property CodigoMunicipio() As Integer
        Get
            Return m_CodMunic
        End Get
        Set(ByVal value As Integer)
            m_CodMunic = value
        End Set
    End Property

    Public Property NomeMunicipio() As String
        Get
            Return m_NomeMunicipio
        End Get
        Set(ByVal value As String)
            m_NomeMunicipio = value
        End Set
    End Property

    Public Property UF() As String
        Get
            Return m_UF
        End Get
        Set(ByVal value As String)
            m_UF = value
        End Set
    End Property
End Class
