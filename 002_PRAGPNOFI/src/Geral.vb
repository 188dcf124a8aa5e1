' Connects this module to a host framework by overriding its base class. It maps menu names to new
' form instances, enables each menu through a permission check, and reports fixed module identity
' values. The constructor registers the instance as the shared goGeral. The integration region
' holds entry points that open the oficio and e-mail forms and generate oficios through a web
' service client. Each service call creates the client, sets session data on it, calls the service
' and closes the client in Finally. Errors go to the framework's error handler instead of being
' thrown, so the functions return False or Nothing after a failure.
Imports System.Reflection
Imports System.ServiceModel
Imports ZALVORO
Imports ZALVORO.CGpnConst
Imports ZALVORO.GpnOficioWS
Imports ZALVORO.GpnTipoOrgaoCondicaoWS
Imports ZALVORO.GpnTipoOrgaoWS
Imports ZALVORO.GpnOrgaoWS

Public Class Geral
    Inherits JalsaRia.CGeralPRA
    ''' <summary>
    ''' Returns a new form that has not been shown, for the host to display. An unknown name and any
    ''' exception both give Nothing, because after the catch the function falls through to its
    ''' default return value.
    ''' </summary>
    Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        'INSERIR AQUI INSTRUCOES PARA EXECUTAR ACOES QUANDO UM ITEM DE MENU FOR CLICADO
        Try
            ' Each menu name here has a matching case in HabilitarItemMenu, so every menu that can
            ' be enabled also opens a form.
            Select Case sNomeMenu
                Case "mnuTabTpOrgaoOficial"
                    Return New frmListaTipoOrgaoOficial
                Case "mnuOrgaoOficial"
                    Return New frmListaOrgaoOficial
                Case "mnuOficio"
                    Return New frmPesquisaOficio
                Case "mnuDestinatarioVocativo"
                    Return New frmListaDestinatarioVocativo
                Case "mnuTabSetor"
                    Return New frmListaSetor
                Case Else
                    Return Nothing
            End Select
        Catch exc As Exception
            goGeral.FunGen.TrataErro("Erro ao clicar o menu '" & sNomeMenu & "'.", exc)
        End Try
    End Function
    ''' <summary>
    ''' Every path overwrites the initial True, with a permission result, with False for an unknown
    ''' name or with False after an error. A menu is enabled only when its known name passes the
    ''' check.
    ''' </summary>
    Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
        Dim lRetorno As Boolean = True
        Try
            Select Case sNomeMenu
                Case "mnuTabTpOrgaoOficial"
                    ' All five checks pass the same first and third arguments and differ only in
                    ' the resource. For example, "mnuOficio" is enabled only when
                    ' Possuiperm("GPN", "OFICIO", "L") is True.
                    lRetorno = Possuiperm("GPN", "TIPO-ORGAO", "L")
                Case "mnuOrgaoOficial"
                    lRetorno = Possuiperm("GPN", "VARA", "L")
                Case "mnuOficio"
                    lRetorno = Possuiperm("GPN", "OFICIO", "L")
                Case "mnuDestinatarioVocativo"
                    lRetorno = Possuiperm("GPN", "DEST-VOCATIVO", "L")
                Case "mnuTabSetor"
                    lRetorno = Possuiperm("GPN", "SETOR", "L")
                Case Else
                    lRetorno = False
            End Select
        Catch exc As Exception
            goGeral.FunGen.TrataErro("Ocorreu um erro durante a habilitação dos menus.", exc)
            lRetorno = False
        End Try
        Return lRetorno
    End Function
    ''' <summary>
    ''' App is built from the executing assembly before goGeral is set, so the shared goGeral only
    ''' points at this instance once App exists. A failure is rethrown with the original exception
    ''' kept as the inner exception.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Try
            App = New JalsaRia.CAppVB6(System.Reflection.Assembly.GetExecutingAssembly)
            goGeral = Me
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' These fixed values are what the host reads as this module's identity and version, and no
    ''' auxiliary module is declared.
    ''' </summary>
    Public Overrides ReadOnly Property GDDModuloID As String
        Get
            Return "GPT"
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

    ''' <summary>
    ''' The override has no body, so a request to close active windows does nothing in this module.
    ''' </summary>
    Public Overrides Sub FecharJanelasAtivas()
    End Sub
    ''' <summary>
    ''' Clears this module's shared late-bound references through Encerrar before the base class
    ''' runs its own shutdown.
    ''' </summary>
    Public Overrides Sub Encerra()
        Encerrar()
        MyBase.Encerra()
    End Sub
#Region "INTEGRACOES"

    Public Shared Sub fShowNovoOficioCondutor(sTipoOficio As String, iCondutor As Integer, sNomeCondutor As String)
        Try
            Dim oForm As frmOficio = New frmOficio()
            ' Loads the new oficio form with the conductor's number and name. Any error goes to
            ' the shared handler, not to the caller.
            oForm.CarregaForm(iCondutor, sNomeCondutor)
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Sub
    Friend Shared Sub MontaComboTipoDocumento(ByRef oCombo As JalsaRia.prCombo, _
                                              Optional ByRef bOficio As Boolean = False, _
                                              Optional ByRef bValueMamberNroInt As Boolean = False)
        ' Fills the combo through another module that is loaded at run time by its code. When that
        ' module is not returned, the combo is left unchanged.
        Try
            Dim oCEspecifica As Object = Nothing
            oCEspecifica = goGeral.PegaAutoModulo("PRILAREN") ' SIGLA DO MODULO A SER CARREGADO
            If oCEspecifica IsNot Nothing Then
                ' The call is late-bound through Object. If the method is missing or its signature
                ' differs, the failure appears only at run time and is handled by the catch below.
                oCEspecifica.CEspecifica.fShowMontaComboTipoDocumento(oCombo, bOficio, bValueMamberNroInt) ' DEVE SER UMA SUB, NAO FUNCTION
            End If
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the oficio to the service and saves the returned PDF. An anoOficio above zero updates
    ''' the record through altera, otherwise gera creates it. The function returns True only when
    ''' the service returns a result. A Nothing argument, a Nothing result or an exception all give
    ''' False. ByRef lets the caller's object receive the new number.
    ''' </summary>
    Friend Shared Function GerarOficio(ByRef moOficioED As GpnOficioWS.oficioED) As Boolean
        Dim oSRV As GpnOficioWS.GpnOficioRNImplClient = Nothing
        Try
            oSRV = New GpnOficioWS.GpnOficioRNImplClient(ZALVORO.CGpnGen.GetBind(),
                                                       ZALVORO.CGpnGen.GetEndpointAddress(ZALVORO.CGpnGen.e_servico.GpnOficio))
            ' Session data is set on the client before any service call is made.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oSRV)
            Dim oRet As GpnOficioWS.pdfED = New GpnOficioWS.pdfED()
            Dim mStrNomeArquivo As String = ""
            If moOficioED Is Nothing Then
                goGeral.FunGen.Aviso("É necessário popular campos do OfícioED.")
                ' Exit Function returns False here, and the Finally block still closes the client.
                Exit Function
            ElseIf moOficioED.anoOficio > 0 Then
                oRet = oSRV.altera(moOficioED)
            Else
                oRet = oSRV.gera(moOficioED)
            End If
            If moOficioED IsNot Nothing Then
                If oRet IsNot Nothing Then
                    ' Every "-2" in the service file name loses its hyphen, so "7-21" becomes
                    ' "Oficio-EVNOLIA-721.pdf".
                    mStrNomeArquivo = "Oficio-EVNOLIA-" + oRet.nomeDoArquivo.Replace("-2","2") + ".pdf"
                    ' The PDF is written to disk only when the configured folder exists. Otherwise
                    ' the oficio is kept only on the server, and the user is told where to change
                    ' the folder. The full path is PastaOficio followed directly by the file name,
                    ' with no separator added.
                    If My.Computer.FileSystem.DirectoryExists(ZALVORO.CGpnGen.Configuracoes.PastaOficio) Then
                        ZALVORO.CGpnGen.SalvarArquivo(oRet.pdfBase64, mStrNomeArquivo, ZALVORO.CGpnGen.Configuracoes.PastaOficio + mStrNomeArquivo)
                        goGeral.FunGen.Aviso("Ofício salvo com sucesso no sistema e na pasta: " + ZALVORO.CGpnGen.Configuracoes.PastaOficio + mStrNomeArquivo)
                    Else
                        goGeral.FunGen.Aviso("Ofício salvo apenas no sistema. Pasta não encontrada: " + ZALVORO.CGpnGen.Configuracoes.PastaOficio + ". Modificar pasta em Arquivo -> Preferências")
                    End If
                    ' Only a new oficio, whose nroIntOficio is 0, takes the number assigned by the
                    ' server. Setting the Specified flag makes the serializer include that number
                    ' when the object is sent again.
                    If moOficioED.nroIntOficio = 0 Then
                        moOficioED.nroIntOficio = oRet.nroIntOficio
                        moOficioED.nroIntOficioSpecified = True
                    End If
                    Return True
                End If
            End If
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        Finally
            ' Runs on every exit path, including the early exit and errors. If the client
            ' constructor failed, FechaCliente receives Nothing.
            ZALVORO.CGpnGen.FechaCliente(oSRV)
        End Try
    End Function


    '***************************************************************************
    ' Descrição: carrega o formulario com a msg do orgao conforme o orgao
    ' Alteracao: 16/8/2017
    '***************************************************************************
    Public Function fCarregaEmail(ByVal sTipoEmail As String, ppED As Object, _
                                  Optional ByVal sEmailOrgao As String = "") As Boolean
        ' Opens the e-mail form with the type, the data object and an optional address. Returns
        ' True once the form loads, or False if loading throws.
        Try
            Dim oForm As frmEmail = New frmEmail()
            oForm.CarregaForm(sTipoEmail, ppED, sEmailOrgao)
            Return True
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Function


    '***************************************************************************
    ' Descrição: carrega o formulario com os dados do orgao e oficio
    '            serve para s quando ja login e ja escolheu o tipo de doc e esta preenchendo
    '            todos os dados
    ' Alteracao: 16/8/2017
    '***************************************************************************
    Public Function fCarregaOficio(sSiglaTipoDoc As String, oOficio As ZALVORO.GpnOficioWS.oficioED) As Boolean
        Try
            Dim oForm As frmOficio = New frmOficio()
            oForm.CarregaForm(sSiglaTipoDoc)
            ' The form is always loaded for the document type, and its fields are filled in only
            ' when an oficio object is supplied.
            If oOficio IsNot Nothing Then
                oForm.prePreencherCampos(oOficio)
            End If
            Return True
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        End Try
    End Function

    '***************************************************************************
    ' Descrição: carrega o formulario com os dados do orgao e da msg com os dados 
    '            do ultimo oficio gerado deste processo e não enviado
    '            serve para quando ja esgoto do GPT e esta fzendo o upload do oficio
    '            enviado antes de finalizar o processo no GPT
    ' Alteracao: 16/8/2017
    '***************************************************************************
    Public Function fCarregaEmailOficio(oOficio As ZALVORO.GpnOficioWS.oficioED) As Boolean
        Dim oRet As GpnOficioWS.GpnOficioRNImplClient = Nothing
        Try
            ' Looks up the oficios of the same process, by codProcessoPenalidade, and opens the
            ' e-mail form with the first one still in the OfiCriado situation. If oOficio is
            ' Nothing, reading its process code throws, and the function returns False after
            ' handling.
            oRet = New GpnOficioWS.GpnOficioRNImplClient(ZALVORO.CGpnGen.GetBind(),
                                                                                                 ZALVORO.CGpnGen.GetEndpointAddress(ZALVORO.CGpnGen.e_servico.GpnOficio))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oRet)
            Dim oFiltroED As GpnOficioWS.processoOficioED = New GpnOficioWS.processoOficioED
            oFiltroED.codProcessoPenalidade = oOficio.codProcessoPenalidade
            ' Without the Specified flag the process code would not be sent, and the filter would
            ' be empty.
            oFiltroED.codProcessoPenalidadeSpecified = True
            Dim apoGpnOficioED() As GpnOficioWS.oficioED = oRet.listaOficiosGeradosOuEnviadosPorCodProc(oFiltroED)
            If apoGpnOficioED IsNot Nothing Then
                If apoGpnOficioED.Length > 0 Then
                    'pega o primeiro da lista ainda não enviado, porque a service já retorna a lista ordenada do mais novo para o mais antigo
                    For i As Integer = 0 To apoGpnOficioED.Length - 1
                        If apoGpnOficioED(i).codGddSituacOfi = ZALVORO.CGpnGen.e_gddSituacOfi.OfiCriado Then
                            'só carrega com o oficio se não foi gerado
                            'se é só upload dos documentos já enviados, so manda carregar o orgao
                            Dim oForm As frmEmail = New frmEmail()
                            Dim poGpnOficioED As GpnOficioWS.oficioED
                            poGpnOficioED = oForm.CarregaForm(apoGpnOficioED(i))
                            Return True
                        End If
                    Next
                End If
            End If
            ' Reached when the list is Nothing, empty or has no oficio in the OfiCriado situation.
            ' The exception goes to the handler below, so the user sees the message and the
            ' function returns False.
            Throw New Exception("Não foi localizado oficio pendente de envio.")
        Catch exc As Exception
            JalsaRia.CFunGen.TrataErro(exc)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oRet)
        End Try
    End Function

#End Region


End Class
