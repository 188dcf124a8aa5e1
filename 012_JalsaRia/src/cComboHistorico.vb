' Keeps lists of recently used values in INI files. Each history key has its own section, named by
' a prefix plus the key, and QuantHist sets the list's capacity. PLACA and CHASSI are stored at
' keys 0 to QuantHist-1 in their own file family; other keys use keys 1 to QuantHist. A typical
' cycle is AtualizaHistorico to get the reordered list, then GravaHistorico to write it and stamp
' the date. Every read and write resolves its file through NomeINI and NomeArqAmbiente.
Imports ObveTra
Imports EvraRia

Public Class cComboHistorico

#Region "Funcoes Publicas"

    ''' <summary>
    ''' Returns the stored non-empty entries, newest first, at most QuantHist of them. An empty key
    ''' gives an empty list and touches no file.
    ''' </summary>
    Public Function CarregaHistorico(ByVal sChaveHist As String) As List(Of String)

        Dim i As Integer
        Dim lstHistorico As List(Of String)
        Dim sScan As String
        Try

            lstHistorico = New List(Of String)
            sScan = ""
            i = 0
            If sChaveHist <> "" Then
                If sChaveHist.ToUpper = "PLACA" Or sChaveHist.ToUpper = "CHASSI" Then
                    'As placas são sempre lançadas da mais recente para a mais antiga
                    'Altera pois a ordem esta invertida
                    For i = QuantHist - 1 To 0 Step -1
                        ' For PLACA and CHASSI the newest entry sits at the highest key, so
                        ' reading downward yields newest first.
                        sScan = LeINI(sChaveHist, i.ToString)
                        If sScan <> "" Then lstHistorico.Add(sScan)
                    Next i
                Else
                    ' For other keys the newest entry sits at key 1.
                    For i = 1 To QuantHist
                        sScan = LeINI(sChaveHist, i.ToString)
                        If sScan <> "" Then lstHistorico.Add(sScan)
                    Next i
                End If

                'Remove historico restante em branco
                While True
                    sScan = LeINI(sChaveHist, i.ToString)
                    If sScan = "" Then Exit While
                    GravaINI(sChaveHist, i.ToString, "")
                    i += 1
                End While

            End If

            Return lstHistorico
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns the updated list without saving it; call GravaHistorico to persist it.
    ''' </summary>
    Public Function AtualizaHistorico(ByVal sValor As String, ByVal sChaveHist As String) As List(Of String)
        Dim lstHist As List(Of String)
        Try
            'carrega historico existente e atualizado
            lstHist = CarregaHistorico(sChaveHist)

            'tira o valor da posição existente
            If lstHist.Contains(sValor) Then
                lstHist.RemoveAt(lstHist.IndexOf(sValor))
            Else
                ' A new value evicts the oldest entry only when the list is exactly full. With
                ' QuantHist 3, [A,B,C] plus D becomes [D,A,B], while adding B moves it to the
                ' front, giving [B,A,C].
                If QuantHist = lstHist.Count Then
                    lstHist.RemoveAt(lstHist.Count - 1)
                End If
            End If

            'insere valor na primeira posição
            lstHist.Insert(0, sValor)

            Return lstHist
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub GravaHistorico(ByVal sChaveHist As String, ByVal lstHist As List(Of String))
        Dim i As Integer
        Try
            'salva historico em disco
            If sChaveHist.ToUpper = "PLACA" Or sChaveHist.ToUpper = "CHASSI" Then
                ' Reverse changes the caller's list in place. Afterwards key i holds element i, so
                ' the newest entry lands at key Count-1 and keys beyond Count are blanked.
                lstHist.Reverse()
                For i = QuantHist - 1 To 0 Step -1
                    If i > lstHist.Count - 1 Then
                        GravaINI(sChaveHist, i.ToString, "")
                    Else
                        GravaINI(sChaveHist, i.ToString, lstHist(i))
                    End If
                Next
            Else
                ' Writes key i from element i-1 and blanks keys past the list's end, so stale
                ' entries do not survive.
                For i = 1 To QuantHist
                    If i > lstHist.Count Then
                        GravaINI(sChaveHist, i.ToString, "")
                    Else
                        GravaINI(sChaveHist, i.ToString, lstHist(i - 1))
                    End If
                Next
            End If

            ' Each save also records the date under SAMDUltAlt in the same section.
            AtualizaDataHistorico(sChaveHist)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub LimpaHistorico(ByVal sChaveHist As String)
        Try
            ' Targets the same prefixed section and file that LeINI and GravaINI use.
            CFunGen.ArquivoIni.LimpaSecao(msPrefixoSecao & sChaveHist, NomeINI(sChaveHist))
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub AtualizaDataHistorico(ByVal sChaveHist As String)
        Dim sHoje As String
        Try
            sHoje = CFunGen.forSamd(Date.Today.ToString)
            GravaINI(sChaveHist, "SAMDUltAlt", sHoje)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "Propriedades Publicas"
    ''' <summary>
    ''' Prepended to every section name, so with PRCombo the key PLACA maps to section PRComboPLACA.
    ''' </summary>
    Private msPrefixoSecao As String

    Private miQuantHist As Integer
    Public Property QuantHist() As Integer
        Get
            Return miQuantHist
        End Get
        Set(ByVal value As Integer)
            miQuantHist = value
        End Set
    End Property
#End Region

#Region "Metodos privados"
    ''' <summary>
    ''' Creates a new ObveTra.CPaths object on each call and returns what PegaDiretorioComum gives
    ''' for the chosen file name. Every INI read and write goes through here.
    ''' </summary>
    Private ReadOnly Property NomeINI(ByVal sChaveHist As String) As String
        Get
            Dim obj As ObveTra.CPaths = CreateObject("ObveTra.CPaths")
            Try

                NomeINI = obj.PegaDiretorioComum(NomeArqAmbiente(sChaveHist))
                Exit Property
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The section is the prefix plus the key, and the key also selects which file is used.
    ''' </summary>
    Private Function LeINI(ByVal sSecao As String, ByVal sChave As String) As String
        LeINI = CFunGen.ArquivoIni.Le(msPrefixoSecao & sSecao, sChave, NomeINI(sSecao))
    End Function

    Private Sub GravaINI(ByVal sSecao As String, ByVal sChave As String, ByVal sVlr As String)
        CFunGen.ArquivoIni.Grava(msPrefixoSecao & sSecao, sChave, sVlr, NomeINI(sSecao))
        Exit Sub
    End Sub
#End Region

#Region "Propriedades Privadas"
    ''' <summary>
    ''' PLACA/CHASSI and other keys go to separate file families, with AmbientePmp 1 to 4 picking
    ''' the variant. Without goMDI or its objSysCOM, a fixed default per family is used.
    ''' </summary>
    Private ReadOnly Property NomeArqAmbiente(ByVal sChaveHist As String) As String
        Get
            Try
                'pega nome do arquivo conforme a infcodigo (3)
                If sChaveHist.ToUpper = "PLACA" Or sChaveHist.ToUpper = "CHASSI" Then
                    If goMDI IsNot Nothing AndAlso goMDI.objSysCOM IsNot Nothing Then
                        Select Case CInt(CObj(goMDI.objSysCOM).AmbientePmp)
                            Case 1 : Return "D1HisPlcDES.INI"
                            Case 2 : Return "D1HisPlcTRE.INI"
                            Case 3 : Return "D1HisPlcHML.INI"
                            Case 4 : Return "D1HisPlcTST.INI"
                            Case Else : Return "D1HisPlc.INI"
                        End Select
                    End If
                    Return "D1HisPlcDES.ini"
                Else
                    If goMDI IsNot Nothing AndAlso goMDI.objSysCOM IsNot Nothing Then
                        Select Case CInt(CObj(goMDI.objSysCOM).AmbientePmp)
                            Case 1 : Return "PRHistoricosDES.INI"
                            Case 2 : Return "PRHistoricosTRE.INI"
                            Case 3 : Return "PRHistoricosHML.INI"
                            Case 4 : Return "PRHistoricosTST.INI"
                            Case Else : Return "PRHistoricos.INI"
                        End Select
                    End If
                    Return "PRHistoricos.INI"
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property
#End Region

#Region "CONSTRUTORES"
    Public Sub New()
        Me.New(False)
    End Sub

    ''' <summary>
    ''' With bPRCombo, the prefix is PRCombo and the capacity is read from that section of the
    ''' ordinary history file, falling back to 5. Otherwise there is no prefix and the capacity is
    ''' 8.
    ''' </summary>
    Public Sub New(ByVal bPRCombo As Boolean)
        If bPRCombo Then
            msPrefixoSecao = "PRCombo"
            miQuantHist = CInt(CFunGen.ArquivoIni.Le(msPrefixoSecao, "QuantHist", NomeINI(""), "5"))
        Else
            msPrefixoSecao = ""
            miQuantHist = 8
        End If
    End Sub
#End Region

End Class
