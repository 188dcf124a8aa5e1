Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' Shared state and helpers of the module. goGeral is filled by the Geral constructor.
''' </summary>
Public Module Modulo

    ''' <summary>
    ''' The "false" argument of the file routines (ImprimirArquivo/AbrirArquivo): do not only
    ''' show, do not wait.
    ''' </summary>
    Public Const ipFalso As Boolean = False

    ''' <summary>
    ''' How ConsultaProcesso reads its code: a case code, or the GPD protocol of a defence or
    ''' appeal.
    ''' </summary>
    Public Enum enTipoConsultaProcesso
        CodigoProcesso = 1
        CodigoDefesa = 2
    End Enum

    ''' <summary>
    ''' Format of a parameter's value (parametroED.tpFormato).
    ''' </summary>
    Public Enum tipoFormato
        Data = 1
        Numerico = 2
        Texto = 3
    End Enum

    ''' <summary>
    ''' The document a CNH seizure rests on (domain GPDTPDOCTORECOLHE): the CNH itself, or a police
    ''' report (BO).
    ''' </summary>
    Public Enum GPNTpRecolhe
        CNH = 1
        BO = 2
    End Enum

    ''' <summary>
    ''' Model of the seized CNH.
    ''' </summary>
    Public Enum GPNTpCNH
        MODELO_ANT = 1
        MODELO_NOVO = 2
        ESTRANGEIRA = 3
    End Enum

    Private moGeral As Geral
    Private moEndereco As JalsaRia.CEndereco
    Private moMDB As ObveTra.PRDataBase

    Public Property goGeral() As Geral
        Get
            Return moGeral
        End Get
        Set(ByVal Value As Geral)
            moGeral = Value
        End Set
    End Property

    ''' <summary>
    ''' The data layer (domain tables) the host handed the module.
    ''' </summary>
    Public ReadOnly Property goTrataBD() As ObveTra.GDDtrataBD
        Get
            Return goGeral.TrataBD
        End Get
    End Property

    ''' <summary>
    ''' The general object of the requests library (the COM server PRGPDLIB), which the callers ask
    ''' of the data layer.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function CreateCGpdGen(ByVal oTrataBD As ObveTra.GDDtrataBD) As Object
        Return CreateObject("PRGPDLIB.CGpdGen")
    End Function

    Public ReadOnly Property goEndereco() As JalsaRia.CEndereco
        Get
            ' Created on first use and reused after that.
            If moEndereco Is Nothing Then moEndereco = New JalsaRia.CEndereco
            Return moEndereco
        End Get
    End Property

    ''' <summary>
    ''' The local database (domain tables, infractions, results), opened once.
    ''' </summary>
    Public ReadOnly Property pMDB() As ObveTra.PRDataBase
        Get
            If moMDB Is Nothing Then moMDB = goTrataBD.AbrePRBanco(99)
            Return moMDB
        End Get
    End Property

    ''' <summary>
    ''' The host's address routines (MontaEndereco).
    ''' </summary>
    Public Function CEndereco() As Object
        Return goGeral.CEndereco()
    End Function

    ''' <summary>
    ''' The text of an S/N indicator: "Sim", "Não", or "" for any other value.
    ''' </summary>
    Public Function ConverteSN(ByVal sIndicador As String) As String
        Select Case UCase(Trim(sIndicador))
            Case "S"
                Return "Sim"
            Case "N"
                Return "Não"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Checks a date range typed in two fields: both or neither filled, each a valid date, the
    ''' first not after the second and, when iMaxDias is above 0, at most iMaxDias days apart.
    ''' Warns and focuses the field at fault.
    ''' </summary>
    Public Function ValidaDatas(ByVal oInicial As JalsaRia.prTextBox, ByVal oFinal As JalsaRia.prTextBox, ByVal sDescricao As String, ByVal iMaxDias As Integer) As Boolean
        Dim dInicial As Date
        Dim dFinal As Date
        If oInicial.Text.Trim = "" AndAlso oFinal.Text.Trim = "" Then Return True
        If Not Date.TryParse(oInicial.TextMask, dInicial) Then
            goGeral.FunGen.Aviso(sDescricao & ": data inicial inválida.", oInicial)
            Return False
        End If
        If Not Date.TryParse(oFinal.TextMask, dFinal) Then
            goGeral.FunGen.Aviso(sDescricao & ": data final inválida.", oFinal)
            Return False
        End If
        If dInicial > dFinal Then
            goGeral.FunGen.Aviso(sDescricao & ": a data inicial deve ser menor ou igual à final.", oInicial)
            Return False
        End If
        If iMaxDias > 0 AndAlso dFinal.Subtract(dInicial).TotalDays > iMaxDias Then
            goGeral.FunGen.Aviso(sDescricao & ": o período deve ser de no máximo " & iMaxDias & " dias.", oFinal)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reads one case by its code (or by the GPD protocol of a defence/appeal) as the search screen
    ''' lists it; Nothing when none is found.
    ''' </summary>
    Public Function ConsultaProcesso(ByVal lCodigo As Long, ByVal eTipo As enTipoConsultaProcesso, ByVal bListaCondutor As Boolean) As pesquisaProcessoED
        Using oServico As New GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oServico)
            Dim oPesquisa As New processoPenalidadePesquisaED
            oPesquisa.abaPesquisaSpecified = True
            If eTipo = enTipoConsultaProcesso.CodigoDefesa Then
                oPesquisa.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_PROTOCOLO_DEFESA_RECURSO
                oPesquisa.nroProtocoloGpd = lCodigo
                oPesquisa.nroProtocoloGpdSpecified = True
            Else
                oPesquisa.abaPesquisa = abaPesquisaProcessoPenalidadeEnum.ABA_IDENTIFICACAO
                oPesquisa.codProcessoPenalidade = lCodigo
                oPesquisa.codProcessoPenalidadeSpecified = True
            End If
            Dim oResultado As processoPenalidadePesquisaED = oServico.pesquisaProcessoPenalidade(oPesquisa, New propriedadesLista With {.primeiro = 0, .quantidade = 1})
            If oResultado Is Nothing OrElse oResultado.pesquisaProcessoLista Is Nothing OrElse oResultado.pesquisaProcessoLista.Length = 0 Then
                If eTipo = enTipoConsultaProcesso.CodigoDefesa Then Throw New Exception("Nenhum processo encontrado para o requerimento " & lCodigo & ".")
                Return Nothing
            End If
            Return oResultado.pesquisaProcessoLista(0)
        End Using
    End Function

    ''' <summary>
    ''' The operator's permission on a transaction of a system (the host's, through goGeral).
    ''' </summary>
    Public Function PossuiPerm(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String, Optional ByVal botao As Object = Nothing) As Boolean
        Return goGeral.PossuiPerm(sWindow, sTransacao, sFuncao, botao)
    End Function

    ''' <summary>
    ''' The prefix of a request number: the GPD service's sigla in four columns ("PCD ").
    ''' </summary>
    Public Function AutoFormata4(ByVal sSigla As String) As String
        Return Left(Trim(sSigla) & Space(4), 4)
    End Function

    ''' <summary>
    ''' What a CNH penalty imposes: "Suspensão", "Exames", both, or "Sem suspensão e sem exames".
    ''' </summary>
    Public Function DescricaoPenaCNH(ByVal oPena As Object) As String
        Dim aPartes As New List(Of String)
        If CStr(oPena.indSuspensao) = "S" Then aPartes.Add("Suspensão")
        If CStr(oPena.indExames) = "S" Then aPartes.Add("Exames")
        If aPartes.Count = 0 Then Return "Sem suspensão e sem exames"
        Return String.Join(" e ", aPartes.ToArray)
    End Function

    ''' <summary>
    ''' The term of a CNH suspension: "1 ano, 2 meses e 10 dias" (the parts that are above 0).
    ''' </summary>
    Public Function DescricaoPrazoPenaCNH(ByVal oPena As Object) As String
        Dim aPartes As New List(Of String)
        If CInt(oPena.qtdAnoSuspensao) > 0 Then aPartes.Add(oPena.qtdAnoSuspensao & IIf(CInt(oPena.qtdAnoSuspensao) > 1, " anos", " ano"))
        If CInt(oPena.qtdMesSuspensao) > 0 Then aPartes.Add(oPena.qtdMesSuspensao & IIf(CInt(oPena.qtdMesSuspensao) > 1, " meses", " mês"))
        If CInt(oPena.qtdDiaSuspensao) > 0 Then aPartes.Add(oPena.qtdDiaSuspensao & IIf(CInt(oPena.qtdDiaSuspensao) > 1, " dias", " dia"))
        If aPartes.Count = 0 Then Return ""
        If aPartes.Count = 1 Then Return aPartes(0)
        Return String.Join(", ", aPartes.GetRange(0, aPartes.Count - 1).ToArray) & " e " & aPartes(aPartes.Count - 1)
    End Function

    ''' <summary>
    ''' Keeps in the penalty only the practical lessons of the vehicles the driver may drive: the
    ''' two-wheel lesson (50) needs a two-wheel category, the four-wheel lesson (60) a four-wheel
    ''' one. With bAvisar the operator is told of each lesson taken out.
    ''' </summary>
    Public Sub ValidarPenaRodas(ByVal oPena As ZALVORO.GpnPenaCnhWS.penaCnhED, ByVal oCondutor As Object, ByVal bAvisar As Boolean)
        If oPena Is Nothing OrElse oPena.examePenaCnhLista Is Nothing OrElse oCondutor Is Nothing Then Return
        Dim sCategoria As String = Trim(CStr(oCondutor.categoria & ""))
        Dim oCategorias As New HabCategoriaRN
        Dim bDuasRodas As Boolean = oCategorias.ListarCategoriasDuasRodas().Exists(Function(c) sCategoria.Contains(Trim(c.Categoria)))
        Dim bQuatroRodas As Boolean = oCategorias.ListarCategoriasQuatroRodas().Exists(Function(c) sCategoria.Contains(Trim(c.Categoria)))
        Dim oExames As New List(Of ZALVORO.GpnPenaCnhWS.examePenaCnhED)
        For Each oExame As ZALVORO.GpnPenaCnhWS.examePenaCnhED In oPena.examePenaCnhLista
            If (oExame.codEtapaKgid602 = 50 AndAlso Not bDuasRodas) OrElse (oExame.codEtapaKgid602 = 60 AndAlso Not bQuatroRodas) Then
                If bAvisar Then goGeral.FunGen.Aviso("A aula prática de " & IIf(oExame.codEtapaKgid602 = 50, "2", "4") & " rodas não se aplica à categoria do condutor e foi retirada da pena.", Nothing)
            Else
                oExames.Add(oExame)
            End If
        Next
        oPena.examePenaCnhLista = oExames.ToArray
    End Sub

    ''' <summary>
    ''' Shows a PDF sent by a service (pdfED.pdfBase64): saved in the temp folder under the title and
    ''' opened with the system's viewer.
    ''' </summary>
    Public Sub mostraPDF(ByVal oJanela As Object, ByVal oPdf As Object, ByVal sTitulo As String, ByVal oOpcoes As Object)
        Dim sArquivo As String = "~" & sTitulo.Replace(" ", "_") & "_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"
        ZALVORO.CGpnGen.AbrirArquivo(CStr(oPdf.pdfBase64), sArquivo, ZALVORO.CGpnGen.PastaTemp & sArquivo, False)
    End Sub

    ''' <summary>
    ''' Opens a document the service stores (by its number) with the system's viewer, saved in the
    ''' temp folder. Warns when the service has no file for it.
    ''' </summary>
    Public Sub AbrirDocumentoArmazenado(ByVal iNroIntDocArmazenado As Integer)
        Using oServico As New ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oServico)
            Dim oDocumento As New ZALVORO.GpnDocumentoArmazenadoWS.documentoArmazenadoED With {.nroIntDocArmazenado = iNroIntDocArmazenado, .nroIntDocArmazenadoSpecified = True}
            Dim oPdf As ZALVORO.GpnDocumentoArmazenadoWS.pdfED = oServico.obtemDocumentoArmazenado(oDocumento, False)
            If oPdf Is Nothing OrElse String.IsNullOrEmpty(oPdf.pdfBase64) Then
                goGeral.FunGen.Aviso("Documento não encontrado.", Nothing)
                Return
            End If
            Dim sArquivo As String = "~Documento_" & iNroIntDocArmazenado & "_" & Date.Now.ToString("ddMMyyyyHHmmss") & ".pdf"
            ZALVORO.CGpnGen.AbrirArquivo(oPdf.pdfBase64, sArquivo, ZALVORO.CGpnGen.PastaTemp & sArquivo, False)
        End Using
    End Sub

    Public Sub Encerrar()
        moMDB = Nothing
        moEndereco = Nothing
    End Sub

End Module
