' The host enters the module through this class. MenuClicado turns a menu name into a new form: it
' either returns the form for the host to show, or shows the form itself and sets
' RetornoClickMenu. HabilitarItemMenu maps the same names to a resource and asks PossuiPerm for
' function "L" of system "GPN". The constructor stores this instance in goGeral, which the Modulo
' helpers (goTrataBD, pMDB, PossuiPerm) read, so it must run before any of them. The INTEGRACOES
' routines open driver and case screens for other modules, calling web-service clients built from
' CGpnGen with the session data set before each request.
Imports ZALVORO
Imports ZALVORO.GpnCondutorWS

''' <summary>
''' Entry point of the module (automodule PRILAREN, class prilaren.geral). The host asks it which
''' form each menu opens and whether that menu is enabled; the other modules call the public
''' routines below through CEspecifica.
''' </summary>
Public Class Geral
    Inherits JalsaRia.CGeralPRA

    ''' <summary>
    ''' The modes of an edit form (frmCadastroTexto): include, alter, details. EDITAR is the
    ''' alter mode under the name the lists use.
    ''' </summary>
    Public Enum Permissoes
        I = 0
        A = 1
        DETALHAR = 2
        ''' <summary>
        ''' EDITAR shares the value 1 with A, so a check against either name matches the same alter
        ''' mode.
        ''' </summary>
        EDITAR = A
    End Enum

    ''' <summary>
    ''' Each menu name opens a new form instance. The forms that show themselves (CarregaForm) are
    ''' shown here and Nothing is returned with RetornoClickMenu set. An unknown name returns
    ''' Nothing, and so does any error, after it is reported.
    ''' </summary>
    Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        ' Any exception thrown while building or showing a form is caught below, reported with the
        ' menu name, and ends in Return Nothing.
        Try
            Select Case sNomeMenu
                Case "mnuProcessoPenalidade", "mnuPesquisaProcesso", "mnuManutCumprimentoProcesso"
                    Return New frmPesquisaPenalidade
                Case "mnuEdital"
                    Return New frmPesquisarEdital
                Case "mnuEventoManual", "mnuExecutarEvento"
                    ' This form shows itself inside CarregaForm, so nothing is returned.
                    ' RetornoClickMenu tells the host the click was handled, and control falls
                    ' through to the final Return Nothing.
                    Dim oForm As New frmEventoManual
                    oForm.CarregaForm()
                    RetornoClickMenu = True
                Case "mnuCondutor"
                    Dim oForm As New frmPesquisaCondutor
                    oForm.CarregaForm(False, False)
                    RetornoClickMenu = True
                Case "mnuPesquisaNotificacaoEntregaCNH"
                    Return New frmPesquisaNotificacaoCNH
                Case "mnuLancamentoNotificacaoPessoal"
                    Return New frmLancamentoNotificacaoPessoal(frmLancamentoNotificacaoPessoal.TipoTransacao.Lancamento)
                Case "mnuCancelamentoNotificacaoPessoal"
                    Return New frmLancamentoNotificacaoPessoal(frmLancamentoNotificacaoPessoal.TipoTransacao.Cancelamento)
                Case "mnuGPNExecRecursoLote"
                    Return New frmExecRecursoLote(False)
                Case "mnuGPNJugDefesaEmLote"
                    Return New frmExecRecursoLote(True)
                Case "mnuConsultaFluxoTpProcPen"
                    Return New frmConsultaFluxoTpProcPen
                Case "mnuReqEncaminhamentoLote"
                    Return New frmReqEncaminhamentoLote
                Case "mnuTabTipoDocumento", "mnuConsultaTextoTipoDocumento"
                    Return New frmListaTipoDocumento
                Case "mnuTabAITSemInst"
                    Return New frmAutosSemInstLista
                Case "mnuTabAlegacao"
                    Return New frmListaAlegacao
                Case "mnuAutorizacao"
                    Return New frmListaAutorizacao
                Case "mnuConciliacaoEtapasBCA"
                    Return New frmListaConciliacaoEtapas
                Case "mnuEnderecoAlternativo"
                    Return New frmListaEnderecoAlternativo
                Case "mnuTabEtapas"
                    Return New frmListaEtapa
                Case "mnuTabEvento"
                    Return New frmListaEvento
                Case "mnuMotivoEncProcPenManual"
                    Return New frmListaMotEncerramentoProcPen
                Case "mnuMotCancelPenl"
                    Return New frmListaMotCancelamentoPenl
                Case "mnuMotCancelJulg"
                    Return New frmListaMotCancelamentoJulg
                Case "mnuMotAlteraJulg"
                    Dim oForm As New frmMotAlteracaoJulg
                    ' The alter-reason form opens in include mode "I" on a new, empty record, so
                    ' this menu only ever creates a reason.
                    oForm.CarregaForm(New GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED, "I")
                    RetornoClickMenu = True
                Case "mnuParametros"
                    ' The parameters are listed per event of a case type, chosen first.
                    Return New frmPesquisarTipoProcPenEvento
                Case "mnuTabPenaCNH"
                    Return New frmListaPena
                Case "mnuTabTipoProcessoPenalidade"
                    Return New frmListaTipoPenalidade
                Case "mnuTabTipoDocExterno"
                    Return New frmListaTipoDocExterno
                Case "mnuTabTexto"
                    Return New frmListaTexto
                Case "mnuManutAndamentosProcesso"
                    Return New frmAndamentosProcessoLista
                Case "mnuManutCumprimentoCondutor", "mnuManutCumprimentoProcesso"
                    ' The fulfilment of a driver's sentences: the driver is chosen first.
                    Dim oCondutor As condutorGpnED = fSHOWPesquisaCondutor(True)
                    ' Only a chosen driver yields a form. Otherwise the click still counts as
                    ' handled and the function returns Nothing.
                    If oCondutor IsNot Nothing Then Return New frmListaCumprimentoPena(oCondutor)
                    RetornoClickMenu = True
                Case "mnuCancelaRecolhimentoCNH"
                    Return New frmCancelaRecohimentoCnh
                Case "mnuFaixaSedex"
                    Dim oForm As New frmFaixaSedex
                    oForm.CarregaForm()
                    RetornoClickMenu = True
                Case "mnuInstrucaoAutomatica"
                    Return New frmSolicitarEventoAutomatico(frmSolicitarEventoAutomatico.Tipo.IntrucaoAutomatica)
                Case "mnuSolicitarEventoAutomatico"
                    Return New frmSolicitarEventoAutomatico(frmSolicitarEventoAutomatico.Tipo.EventoAutomatico)
                Case "mnuTestarConsultaAR"
                    Return New frmTestaConsultaAR
                Case "mnuTesteRecolhimento"
                    Return New FrmTesteRecolhimento
                Case "mnuReprocessaArqCorreio"
                    Return New frmReprocessaArqCorreio
            End Select
        Catch exc As Exception
            goGeral.FunGen.TrataErro("Erro ao clicar o menu '" & sNomeMenu & "'.", exc)
        End Try
        ' Three paths reach this line: names no Case matches, forms that showed themselves, and
        ' errors already reported.
        Return Nothing
    End Function

    ''' <summary>
    ''' Each menu is enabled with the "L" permission of the "GPN" system on the resource its screen
    ''' works on. The menus whose screen no file holds are disabled.
    ''' </summary>
    Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
        ' sRecurso is assigned only inside a Case. Case Else returns before the variable is read,
        ' so PossuiPerm never gets it unset.
        Dim sRecurso As String
        Try
            Select Case sNomeMenu
                Case "mnuProcessoPenalidade", "mnuPesquisaProcesso", "mnuManutAndamentosProcesso"
                    sRecurso = "PROCESSO"
                Case "mnuEdital"
                    sRecurso = "EDITAL"
                Case "mnuEventoManual", "mnuExecutarEvento", "mnuSolicitarEventoAutomatico", "mnuInstrucaoAutomatica"
                    sRecurso = "EVENTO-MANUAL"
                Case "mnuCondutor"
                    sRecurso = "CONDUTOR"
                Case "mnuPesquisaNotificacaoEntregaCNH", "mnuLancamentoNotificacaoPessoal", "mnuCancelamentoNotificacaoPessoal"
                    sRecurso = "NOTIF-48HORAS"
                Case "mnuGPNExecRecursoLote", "mnuGPNJugDefesaEmLote"
                    sRecurso = "DEFESA-RECURSO"
                Case "mnuConsultaFluxoTpProcPen", "mnuTabTipoProcessoPenalidade", "mnuParametros"
                    sRecurso = "TIPO-PROCESSO"
                Case "mnuReqEncaminhamentoLote"
                    sRecurso = "ENC-LOTE"
                Case "mnuConsultaTextoTipoDocumento", "mnuTabTipoDocumento"
                    sRecurso = "TIPO-DOCUMENTO"
                Case "mnuTabAITSemInst"
                    sRecurso = "AUTO-INST"
                Case "mnuTabAlegacao"
                    sRecurso = "ALEGACAO"
                Case "mnuAutorizacao"
                    sRecurso = "REC-AUT"
                Case "mnuConciliacaoEtapasBCA"
                    sRecurso = "CONCILIAETAPAS"
                Case "mnuEnderecoAlternativo"
                    sRecurso = "ENDERECOALTERNATIVO"
                Case "mnuTabEtapas"
                    sRecurso = "ETAPA"
                Case "mnuTabEvento"
                    sRecurso = "EVENTO"
                Case "mnuMotivoEncProcPenManual"
                    sRecurso = "MOT-ENC-PROC"
                Case "mnuMotCancelPenl"
                    sRecurso = "MOT-CAN-PROC"
                Case "mnuMotCancelJulg"
                    sRecurso = "MOT-CAN-JULG"
                Case "mnuMotAlteraJulg"
                    sRecurso = "MOT-ALT-JULG"
                Case "mnuTabPenaCNH"
                    sRecurso = "PENA-CNH"
                Case "mnuTabTipoDocExterno"
                    sRecurso = "TIPO-DOC-EXT"
                Case "mnuTabTexto"
                    sRecurso = "TEXTO"
                Case "mnuManutCumprimentoCondutor", "mnuManutCumprimentoProcesso"
                    sRecurso = "CUMPRI-CONDUTOR"
                Case "mnuCancelaRecolhimentoCNH", "mnuTesteRecolhimento"
                    sRecurso = "REC-CNH"
                Case "mnuFaixaSedex"
                    sRecurso = "FAIXA-SEDEX"
                Case "mnuTestarConsultaAR", "mnuReprocessaArqCorreio"
                    sRecurso = "CORREIOS"
                Case Else
                    Return False
            End Select
            ' For example, "mnuTabEvento" sets sRecurso to "EVENTO", and the menu is enabled only
            ' if PossuiPerm("GPN", "EVENTO", "L") is True.
            Return PossuiPerm("GPN", sRecurso, "L")
        Catch exc As Exception
            goGeral.FunGen.TrataErro("Ocorreu um erro durante a habilitação dos menus.", exc)
        End Try
        ' When an error is reported above, the method returns False, so the menu stays disabled.
        Return False
    End Function

    Public Sub New()
        MyBase.New()
        Try
            ' App is built from the executing assembly, the one this class is compiled into.
            App = New JalsaRia.CAppVB6(System.Reflection.Assembly.GetExecutingAssembly)
            ' goGeral must be set before any Modulo member that reads it is used, such as
            ' goTrataBD, pMDB or PossuiPerm.
            goGeral = Me
        Catch ex As Exception
            ' The new exception keeps the original message and carries the original exception as
            ' its inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Overrides ReadOnly Property GDDModuloID As String
        Get
            ' This is the same "GPN" string that HabilitarItemMenu passes as the system to
            ' PossuiPerm.
            Return "GPN"
        End Get
    End Property
    Public Overrides ReadOnly Property GDDVersaoModulo As Integer
        Get
            Return 1
        End Get
    End Property
    Public Overrides ReadOnly Property UsandoModuloGDDauxiliar As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides Sub FecharJanelasAtivas()
    End Sub

    Public Overrides Sub Encerra()
        ' Encerrar drops the cached local database and address objects, so the next read of pMDB
        ' or goEndereco creates them again. The base shutdown then follows.
        Encerrar()
        MyBase.Encerra()
    End Sub

#Region "INTEGRACOES"

    ''' <summary>
    ''' Fills the combo with the active document types (only the letters' with bOficio), shown by
    ''' description; the value is the type's number with bValueMamberNroInt, else its sigla.
    ''' </summary>
    Public Sub fShowMontaComboTipoDocumento(ByVal oCombo As JalsaRia.prCombo, Optional ByVal bOficio As Boolean = False, Optional ByVal bValueMamberNroInt As Boolean = False)
        Try
            ' A new client is made for each call and disposed by Using. The session data must be
            ' set on it before the request is sent.
            Using oWS As New GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
                CGpnGen.gSubSetaDadosSessao(oWS)
                ' Only active types are asked for. With bOficio set, the filter also requires
                ' indOficio = "S".
                Dim oFiltro As New GpnTipoDocumentoWS.tipoDocumentoED With {.indAtivo = "S"}
                If bOficio Then oFiltro.indOficio = "S"
                ' The service sorts the list by description, ascending, so the combo shows the
                ' types in that order.
                Dim oPropLista As New GpnTipoDocumentoWS.propriedadesLista With {.ordenacao = {New GpnTipoDocumentoWS.ordem With {.propriedade = "descricao", .crescente = True}}}
                Dim aTipos() As GpnTipoDocumentoWS.tipoDocumentoED = oWS.lista(oFiltro, oPropLista)
                ' The combo is cleared before the result is checked. An empty or Nothing result
                ' therefore leaves it empty, with DisplayMember and ValueMember unchanged.
                oCombo.Clear()
                If aTipos IsNot Nothing AndAlso aTipos.Length > 0 Then
                    oCombo.AddItem(aTipos)
                    oCombo.DisplayMember = "descricao"
                    ' The value is nroIntTipoDocumento when bValueMamberNroInt is set, and sigla
                    ' otherwise.
                    oCombo.ValueMember = IIf(bValueMamberNroInt, "nroIntTipoDocumento", "sigla")
                End If
            End Using
        Catch exc As Exception
            ' Errors are reported here, and the combo may already have been cleared by then.
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the driver search (modal with bModal) and returns the driver selected in it when
    ''' it is closed by OK, or Nothing.
    ''' </summary>
    Public Function fSHOWPesquisaCondutor(ByVal bModal As Boolean) As condutorGpnED
        Try
            Dim oForm As New frmPesquisaCondutor
            ' MenuClicado opens the same form with False as the second argument; here it is True.
            oForm.CarregaForm(bModal, True)
            ' CondutorSelecionado is read as soon as CarregaForm returns; an exception is reported
            ' and yields Nothing.
            Return oForm.CondutorSelecionado
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the stored documents of case lCodProcesso and returns the file of the one the user
    ''' chose, or "".
    ''' </summary>
    Public Function fshowlistadocumentos(ByVal lCodProcesso As Object) As String
        Try
            ' A missing case code produces a warning and returns "" without opening the list.
            If lCodProcesso Is Nothing Then
                goGeral.FunGen.Aviso("Selecione um processo.", Nothing)
                Return ""
            End If
            Dim oForm As New frmListaDocumentos
            ' CLng converts the Object code. A value it cannot convert throws, is reported below,
            ' and the method returns "".
            Return oForm.SelecionaDocumento(CLng(lCodProcesso))
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Opens the details of driver codIndiv.
    ''' </summary>
    Public Sub fSHOWConsultaCondutor(ByVal codIndiv As Long)
        Try
            ' The driver is searched by code (tipoConsulta COD_INDIV). The Specified flags are set
            ' so that codIndiv and tipoConsulta are sent to the service.
            Dim oCondutor As New condutorGpnED With {.codIndiv = codIndiv, .codIndivSpecified = True, .tipoConsulta = tipoPesquisaIndividuoEnum.COD_INDIV, .tipoConsultaSpecified = True}
            ' If the search returns Nothing, no form is opened.
            oCondutor = CGpnGen.PesquisaCondutor(oCondutor, True)
            If oCondutor IsNot Nothing Then
                Dim oForm As New frmConsultaCondutor(oCondutor)
                oForm.CarregaForm(False)
            End If
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the cases of a driver, positioned on case lCodProcesso (a GPD protocol with
    ''' bProtocoloGPD).
    ''' </summary>
    Public Sub sSHOWProcessos(ByVal oCondutor As condutorGpnED, ByVal lCodProcesso As Long, ByVal bListaCondutor As Boolean, ByVal bForcaAbertura As Boolean, ByVal bProtocoloGPD As Boolean, ByVal bMostrarProcessosHAB As Boolean)
        ' All six options are passed unchanged to the case search form, which ShowForm then shows.
        Dim oForm As New frmPesquisaPenalidade(oCondutor, lCodProcesso, bListaCondutor, bForcaAbertura, bProtocoloGPD, bMostrarProcessosHAB)
        ShowForm(oForm)
    End Sub

    ''' <summary>
    ''' sSHOWProcessos for a driver known by its code, name and CNH.
    ''' </summary>
    Public Sub sSHOWProcesssos2(ByVal codIndiv As Long, ByVal lCodProcesso As Long, ByVal bListaCondutor As Boolean, ByVal cnhTipo As Object, ByVal cnhNumero As Object, ByVal cnhUf As String, ByVal sNome As String, ByVal bForcaAbertura As Boolean, ByVal bMostrarProcessosHAB As Boolean)
        ' Only codIndiv gets a Specified flag. The name, CNH number and UF are copied as given.
        Dim oCondutor As New condutorGpnED With {.codIndiv = codIndiv, .codIndivSpecified = True, .nome = sNome, .registro = cnhNumero, .ufDominio = cnhUf}
        ' bProtocoloGPD is passed as False, so lCodProcesso is taken as a case code and never as a
        ' GPD protocol.
        sSHOWProcessos(oCondutor, lCodProcesso, bListaCondutor, bForcaAbertura, False, bMostrarProcessosHAB)
    End Sub

#End Region

End Class
