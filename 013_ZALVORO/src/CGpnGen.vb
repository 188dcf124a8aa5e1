''' <summary>
''' General routines of the penalty system (GPN) shared by its modules and by the main window:
''' the binding and address of each web service, the session data a client carries, the temp
''' folder, the preferences and a few lookups. The members are promoted, so the code of this
''' part calls them without the module name.
''' </summary>
Public Module CGpnGen

    ''' <summary>
    ''' Services that a caller may name through the enum instead of a string. The name is the one
    ''' GetEndpointAddress puts in the path.
    ''' </summary>
    Public Enum e_servico
        GpnOficio
    End Enum

    ''' <summary>
    ''' Situations of a letter (domain GPNSITUACAOOFICIO): 1 while it is being written, 2 once its
    ''' e-mail was sent.
    ''' </summary>
    Public Enum e_gddSituacOfi
        OfiCriado = 1
        OfiEmailEnviado = 2
    End Enum

    Private moGeral As JalsaRia.CGeralPRA
    Private moMontaCombo As MontaCombo
    Private moEndereco As JalsaRia.CEndereco
    Private mbVersaoJadasc As Boolean

#Region " Objetos gerais "

    ''' <summary>
    ''' General object of the host program, taken from its main (MDI) window.
    ''' </summary>
    Public ReadOnly Property goGeralPRP() As JalsaRia.CGeralPRP
        Get
            For Each oForm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
                If TypeOf oForm Is JalsaRia.frmMDIpadrao Then
                    Return CType(oForm, JalsaRia.frmMDIpadrao).objPRP
                End If
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' General object of a GPN module. Until a module is assigned, the main GPN module (PRILAREN)
    ''' loaded in the main window is used.
    ''' </summary>
    Public Property goGeral() As JalsaRia.CGeralPRA
        Get
            If moGeral Is Nothing Then
                moGeral = CType(goGeralPRP.Automodulo.PegaAutoModulo("PRILAREN"), JalsaRia.CGeralPRA)
            End If
            Return moGeral
        End Get
        Set(ByVal value As JalsaRia.CGeralPRA)
            moGeral = value
        End Set
    End Property

    Public ReadOnly Property goMontaCombo() As MontaCombo
        Get
            ' Created on first use and reused after that.
            If moMontaCombo Is Nothing Then moMontaCombo = New MontaCombo
            Return moMontaCombo
        End Get
    End Property

    Public ReadOnly Property goEndereco() As JalsaRia.CEndereco
        Get
            If moEndereco Is Nothing Then moEndereco = New JalsaRia.CEndereco
            Return moEndereco
        End Get
    End Property

    ''' <summary>
    ''' The interface object (EvraRia CInterface) the module received from the main window.
    ''' </summary>
    Public ReadOnly Property goInterface() As Object
        Get
            Return goGeral.ObjInterface
        End Get
    End Property

    ''' <summary>
    ''' The GPN database of the data layer (the domain tables, INFRACOES …).
    ''' </summary>
    Public ReadOnly Property gdbGpd() As ObveTra.PRDataBase
        Get
            Return goGeral.TrataBD.AbrePRBanco
        End Get
    End Property

#End Region

#Region " Serviços "

    ''' <summary>
    ''' Transport security is used when the environment's address is HTTPS; a plain HTTP address
    ''' goes without it. It also allows replies up to 650,000,000 bytes and waits up to 5 minutes
    ''' for a send.
    ''' </summary>
    Public Function GetBind() As System.ServiceModel.BasicHttpBinding
        Dim oBind As New System.ServiceModel.BasicHttpBinding
        oBind.MaxReceivedMessageSize = 650000000
        If EnderecoBase().StartsWith(Uri.UriSchemeHttps & ":", StringComparison.OrdinalIgnoreCase) Then
            oBind.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport
        Else
            oBind.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.None
        End If
        oBind.ReaderQuotas.MaxStringContentLength = 2140000000
        oBind.SendTimeout = New TimeSpan(0, 5, 0)
        Return oBind
    End Function

    ''' <summary>
    ''' The environment's base address (from the settings) followed by "XRNImpl/XRNImplService"
    ''' for tipoWS "X". Any environment other than 0, 1 or 2 leaves the base empty, so the URI is
    ''' not absolute and the constructor's error is rethrown wrapped.
    ''' </summary>
    Public Function GetEndpointAddress(ByVal tipoWS As String) As System.ServiceModel.EndpointAddress
        Try
            Dim partEnd As String = "[nome_ws]RNImpl/[nome_ws]RNImplService"
            Return New System.ServiceModel.EndpointAddress(EnderecoBase() & Replace(partEnd, "[nome_ws]", tipoWS))
        Catch ex As Exception
            Throw New Exception("Erro na tentativa de setar a localização do servidor!", ex)
        End Try
    End Function

    Public Function GetEndpointAddress(ByVal servico As e_servico) As System.ServiceModel.EndpointAddress
        Return GetEndpointAddress(servico.ToString())
    End Function

    ''' <summary>
    ''' Base address of the services of the current environment, as the settings give it.
    ''' </summary>
    Private Function EnderecoBase() As String
        Select Case PegaAmbiente()
            Case 0 'PRODUÇÃO
                Return My.Settings.EnderecoServicosProducao
            Case 1 'DESENVOLVIMENTO
                Return My.Settings.EnderecoServicosDesenvolvimento
            Case 2 ' HOMOLOGAÇÃO
                Return My.Settings.EnderecoServicosHomologacao
        End Select
        Return ""
    End Function

    Public Function PegaAmbiente() As Integer
        Try
            Return goGeral.MDI.objSysCOM.Ambiente()
        Catch ex As Exception
            Throw New Exception("Ocorreu um erro ao setar o ambiente.", ex)
        End Try
    End Function

    ''' <summary>
    ''' Requires a session ticket and throws if none is found. The object is late bound, so it must
    ''' expose ClientCredentials and Endpoint. Call it once per client, before its channel opens: a
    ''' second call adds a duplicate behavior type.
    ''' </summary>
    Public Sub gSubSetaDadosSessao(ByRef oWebService As Object)
        Dim lssCodETicket As String = ""
        Try
            If Not goGeral.MDI.objSysCOM.GetObjSessao("LG30JV3gT30", lssCodETicket) Then
                Throw New Exception("Não foi possível buscar o Ticket")
            End If
            oWebService.ClientCredentials.UserName.UserName = "#"
            oWebService.ClientCredentials.UserName.Password = "TCK=" & lssCodETicket
            oWebService.Endpoint.Behaviors.Add(New Teltalix.Infra.Servico.Cliente.SecurityBehavior)
        Catch ex As Exception
            Throw New Exception("Erro na tentativa de setar os dados da sessão", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Closes a service client once its calls are done. A faulted channel, or one that fails to
    ''' close, is aborted instead, so that no channel stays open.
    ''' </summary>
    Public Sub FechaCliente(ByVal oCliente As System.ServiceModel.ICommunicationObject)
        If oCliente Is Nothing Then Exit Sub
        Try
            If oCliente.State = System.ServiceModel.CommunicationState.Faulted Then
                oCliente.Abort()
            Else
                oCliente.Close()
            End If
        Catch
            oCliente.Abort()
        End Try
    End Sub

    Public Function getRestClient() As System.Net.WebClient
        Dim oClient As New System.Net.WebClient
        oClient.Encoding = System.Text.Encoding.UTF8
        Return oClient
    End Function

    Public Function DeserializeJson(ByVal sJson As String, ByVal oTipo As Type) As Object
        Return New System.Web.Script.Serialization.JavaScriptSerializer().Deserialize(sJson, oTipo)
    End Function

#End Region

#Region " Preferências "

    ''' <summary>
    ''' The GPN preferences of the main window (Arquivo → Preferências).
    ''' </summary>
    Public ReadOnly Property Configuracoes() As ConfigGPNED
        Get
            Return CType(goGeral.MDI.objPref.Configuracoes, ConfigGPNED)
        End Get
    End Property

    ''' <summary>
    ''' True when the GPN server is the Jadasc version (read by LePreferencias).
    ''' </summary>
    Public ReadOnly Property VersaoJadasc() As Boolean
        Get
            Return mbVersaoJadasc
        End Get
    End Property

    ''' <summary>
    ''' Reads the properties of the GPN server (GpnPropriedades.consulta) that the menus depend on.
    ''' </summary>
    Public Sub LePreferencias()
        Dim oWS As GpnPropriedadesWS.GpnPropriedadesRNImplClient = Nothing
        Try
            oWS = New GpnPropriedadesWS.GpnPropriedadesRNImplClient(GetBind(), GetEndpointAddress("GpnPropriedades"))
            Call gSubSetaDadosSessao(oWS)
            Dim oPropriedades As GpnPropriedadesWS.propriedadesGpnED = oWS.consulta(New GpnPropriedadesWS.propriedadesGpnED)
            mbVersaoJadasc = oPropriedades IsNot Nothing AndAlso oPropriedades.versaoJadasc
        Catch ex As Exception
            Throw New Exception("Erro na leitura das preferências do GPN.", ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Sub

#End Region

#Region " Arquivos "

    ''' <summary>
    ''' Folder for the temporary files of the program (…/PRTmp/), created when missing. The path
    ''' ends with a separator, so a file name can be appended.
    ''' </summary>
    Public Function PastaTemp() As String
        Dim sPasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "PRTmp")
        If Not IO.Directory.Exists(sPasta) Then IO.Directory.CreateDirectory(sPasta)
        Return sPasta & IO.Path.DirectorySeparatorChar
    End Function

    ''' <summary>
    ''' Writes the file sent as Base64 to sCaminho, replacing one that is there.
    ''' </summary>
    Public Sub SalvarArquivo(ByVal sBase64 As String, ByVal sNomeArquivo As String, ByVal sCaminho As String)
        Try
            IO.File.WriteAllBytes(sCaminho, Convert.FromBase64String(sBase64))
        Catch ex As Exception
            Throw New Exception("Erro ao salvar o arquivo " & sNomeArquivo & ".", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the file sent as Base64 and opens it with the program the system uses for its type.
    ''' With bAguardar the call returns only when that program ends.
    ''' </summary>
    Public Sub AbrirArquivo(ByVal sBase64 As String, ByVal sNomeArquivo As String, ByVal sCaminho As String, ByVal bAguardar As Boolean)
        SalvarArquivo(sBase64, sNomeArquivo, sCaminho)
        ExecutaArquivo(sCaminho, "", bAguardar)
    End Sub

    ''' <summary>
    ''' Copies the file to sArquivoDestino (when the two differ) and opens the copy.
    ''' </summary>
    Public Sub AbrirArquivo(ByVal sArquivoOrigem As String, ByVal sArquivoDestino As String)
        Try
            If Not sArquivoOrigem.Equals(sArquivoDestino) Then IO.File.Copy(sArquivoOrigem, sArquivoDestino, True)
        Catch ex As Exception
            Throw New Exception("Erro ao copiar o arquivo " & sArquivoOrigem & ".", ex)
        End Try
        ExecutaArquivo(sArquivoDestino, "", False)
    End Sub

    ''' <summary>
    ''' Sends the file to the printer through the program the system uses for its type; with
    ''' bVisualizar it is only opened. With bAguardar the call returns when that program ends.
    ''' </summary>
    Public Sub ImprimirArquivo(ByVal sCaminho As String, ByVal bVisualizar As Boolean, ByVal bAguardar As Boolean)
        ExecutaArquivo(sCaminho, IIf(bVisualizar, "", "print"), bAguardar)
    End Sub

    Private Sub ExecutaArquivo(ByVal sCaminho As String, ByVal sVerbo As String, ByVal bAguardar As Boolean)
        Try
            Dim oInfo As New ProcessStartInfo(sCaminho)
            oInfo.UseShellExecute = True
            oInfo.Verb = sVerbo
            Dim oProcesso As Process = Process.Start(oInfo)
            If bAguardar AndAlso oProcesso IsNot Nothing Then oProcesso.WaitForExit()
        Catch ex As System.ComponentModel.Win32Exception When IO.File.Exists(sCaminho)
            ' Under Mono a document is run as a program (Access denied) instead of going to the program
            ' of its type, as Windows' shell does: the system's viewer (xdg-open) opens it. With no
            ' viewer, or to print, the file stays where it was written.
            Try
                If sVerbo <> "" Then Throw ex
                Dim oVisualizador As Process = Process.Start(New ProcessStartInfo("xdg-open", """" & sCaminho & """") With {.UseShellExecute = False})
                If bAguardar Then oVisualizador.WaitForExit()
            Catch exVisualizador As System.ComponentModel.Win32Exception
                Call New JalsaRia.CFunGen().Aviso("Nenhum programa para abrir o arquivo. Arquivo gerado: " & sCaminho)
            End Try
        Catch ex As Exception
            Throw New Exception("Erro ao abrir o arquivo " & sCaminho & ".", ex)
        End Try
    End Sub

#End Region

#Region " Consultas "

    ''' <summary>
    ''' True for an operator of the GPN team (a Teltalix operator): they may maintain the tables
    ''' and see the internal codes.
    ''' </summary>
    Public Function EquipeGPN() As Boolean
        Return goGeral.MDI.objSysCOM.TeltalixLogado
    End Function

    ''' <summary>
    ''' One driver by the criteria of condutorED (GpnCondutor.pesquisaIndividuoHABRest). Returns
    ''' Nothing when none is found, telling the operator so when bAvisaNaoEncontrado.
    ''' </summary>
    Public Function PesquisaCondutor(ByVal condutorED As GpnCondutorWS.condutorGpnED, ByVal bAvisaNaoEncontrado As Boolean) As GpnCondutorWS.condutorGpnED
        Dim oWS As GpnCondutorWS.GpnCondutorRNImplClient = Nothing
        Try
            oWS = New GpnCondutorWS.GpnCondutorRNImplClient(GetBind(), GetEndpointAddress("GpnCondutor"))
            Call gSubSetaDadosSessao(oWS)
            Dim oCondutor As GpnCondutorWS.condutorGpnED = oWS.pesquisaIndividuoHABRest(condutorED)
            If oCondutor Is Nothing AndAlso bAvisaNaoEncontrado Then
                goGeral.FunGen.Aviso("Condutor não encontrado.")
            End If
            Return oCondutor
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Function

    ''' <summary>
    ''' The drivers matching the personal data of condutorED
    ''' (GpnCondutor.pesquisaIndividuoInfoPessoaisHABRest), as PesquisaCondutor for one.
    ''' </summary>
    Public Function PesquisaCondutorLista(ByVal condutorED As GpnCondutorWS.condutorGpnED, ByVal bAvisaNaoEncontrado As Boolean) As GpnCondutorWS.condutorGpnED()
        Dim oWS As GpnCondutorWS.GpnCondutorRNImplClient = Nothing
        Try
            oWS = New GpnCondutorWS.GpnCondutorRNImplClient(GetBind(), GetEndpointAddress("GpnCondutor"))
            Call gSubSetaDadosSessao(oWS)
            Dim aCondutores() As GpnCondutorWS.condutorGpnED = oWS.pesquisaIndividuoInfoPessoaisHABRest(condutorED)
            If (aCondutores Is Nothing OrElse aCondutores.Length = 0) AndAlso bAvisaNaoEncontrado Then
                goGeral.FunGen.Aviso("Nenhum condutor encontrado.")
            End If
            Return aCondutores
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(oWS)
        End Try
    End Function

    ''' <summary>
    ''' Prefix of the requests of a GPD service (domain GPDSERVICO), followed by a space, to go
    ''' before a formatted request number.
    ''' </summary>
    Public Function BuscaPrefixoServico(ByVal iCodServ As Integer) As String
        Try
            Return goGeral.TrataBD.DescrDominio("GPDSERVICO", iCodServ) & " "
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

End Module
