' Calls the email web service, one operation per method, and every method follows the same steps.
' It opens a proxy from GerenciadorProxy, fills the terminal IP and name from Glo, and calls the
' service with the session given to the constructor. It then passes the returned status through
' VerificarRetornoWebServices and parses the service object into the local type only when CodMsg
' is D0000. Each method stores its outcome in a public field that callers read afterwards.
' Exceptions are caught and written into that field's RetornoED with an empty CodMsg, and the
' proxy is aborted both after the call and in Finally.
Imports System.ServiceModel

Public Class EmailImpl

    ''' <summary>
    ''' Session sent unchanged with every call; it is set by the constructor and not refreshed
    ''' afterwards.
    ''' </summary>
    Private _sessao As sessionED

    'Containters para trabalhar com objetos do webServices
    Public Dados As New gpnED
    ''' <summary>
    ''' Dados and the containers below each hold the last result of their operation. Dados is shared
    ''' by GetDadosEmail, GetListaEmailRecurso and ObterNumeroProcesso, so whichever of them ran
    ''' last decides what it holds.
    ''' </summary>
    Public DadosRenach As New renachED
    Public DadosRecHab As New recolhimentoCNHGpnED
    Public DadosHab As New habilitacaoGpnED
    Public DadosValCam As New valorCampoED
    Public DadosMedidaAdm As New origemMedidaAdmED

    Public Sub New(ByVal sesEmail As sessionED)
        Me._sessao = sesEmail
    End Sub

    ''' <summary>
    ''' Returns Dados itself, so a non-D0000 answer gives back the previous data with only RetornoED
    ''' updated. Both catch paths also log the exception through EmailEN.ObjN0007.
    ''' </summary>
    Public Function GetDadosEmail(ByVal nroProcesso As Decimal) As gpnED
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing
        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            'Atribui Propriedades gerais
            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim Retorno As New GpnEmailWS.gpnED
            ' The empty gpnED created above is replaced by the service response; the session and
            ' terminal properties travel with the process number.
            Retorno = oEmail.getDadosEmail(Me._sessao, oProp, nroProcesso)

            'verifica retorno do WS
            Dados.RetornoED = GerenciadorString.VerificarRetornoWebServices(Retorno.RetornoED)

            If Dados.RetornoED.CodMsg = "D0000" Then
                'Parse do objeto que veio do WS para o objeto de uso do DLL 
                Dados = GerenciadorBase.Parse(Of gpnED, GpnEmailWS.gpnED)(Retorno)

            End If
            ' Aborted again in Finally so the channel is also dropped when an exception skips this
            ' line.
            oEmail.Abort()

        Catch ex As NullReferenceException
            Dados.RetornoED.CodMsg = String.Empty
            Dados.RetornoED.Mensagem = "Problema no retorno do serviço: " + ex.Message
            EmailEN.ObjN0007(ex)
        Catch ex As Exception
            Dados.RetornoED.CodMsg = String.Empty
            Dados.RetornoED.Mensagem = ex.Message + vbCrLf + vbCrLf + "[" + ex.Source + "]"
            EmailEN.ObjN0007(ex)
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
        Return Dados
    End Function

    ''' <summary>
    ''' Reuses Dados for the status. On D0000, EmailENLib builds the record list and appends its
    ''' count message. Unlike GetDadosEmail, a failure here is not logged.
    ''' </summary>
    Public Function GetListaEmailRecurso(ByVal nroProcesso As Decimal, ByVal tipoRecurso As Integer) As DSC_EMAIL_REMESSA_DADOS
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim retorno = oEmail.getListaEmailRecurso(Me._sessao, oProp, nroProcesso, tipoRecurso)

            Dados.RetornoED = GerenciadorString.VerificarRetornoWebServices(retorno.RetornoED)

            If Dados.RetornoED.CodMsg = "D0000" Then

                Dim oEmailGerenciadorEN = New EmailENLib
                oEmailGerenciadorEN.GerenciadorIN0060(retorno.gpnListaED, Dados)
                oEmail.Abort()
            End If

        Catch ex As Exception
            ' Message and Source are joined with no separator between them.
            Dados.RetornoED.CodMsg = String.Empty
            Dados.RetornoED.Mensagem = ex.Message + ex.Source

        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Same steps as GetDadosEmail, but the result lands in DadosRenach, which the caller reads
    ''' after the call. A status other than D0000 leaves the previous data with a new RetornoED.
    ''' </summary>
    Public Sub DadosRenachGpn(ByVal NumeroProcesso As Decimal)
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim Ret = oEmail.getDadosRenachGpn(Me._sessao, oProp, NumeroProcesso)
            Me.DadosRenach.RetornoED = GerenciadorString.VerificarRetornoWebServices(Ret.RetornoED)

            If Me.DadosRenach.RetornoED.CodMsg = "D0000" Then
                Me.DadosRenach = GerenciadorBase.Parse(Of renachED, GpnEmailWS.renachED)(Ret)
            End If

            oEmail.Abort()
        Catch ex As Exception

            Me.DadosRenach.RetornoED.CodMsg = String.Empty
            Me.DadosRenach.RetornoED.Mensagem = ex.Message
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try

    End Sub

    ''' <summary>
    ''' Fills DadosRecHab for the given codIndividuo, parsing the response only on D0000.
    ''' </summary>
    Public Sub DadosRecolhimentoHabCNHGpn(codIndividuo As Int64)
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim Ret = oEmail.getDadosRecolhimentoCNHGpn(Me._sessao, oProp, codIndividuo)
            Me.DadosRecHab.RetornoED = GerenciadorString.VerificarRetornoWebServices(Ret.RetornoED)

            If Me.DadosRecHab.RetornoED.CodMsg = "D0000" Then
                Me.DadosRecHab = GerenciadorBase.Parse(Of recolhimentoCNHGpnED, GpnEmailWS.recolhimentoCNHGpnED)(Ret)
            End If

            oEmail.Abort()
        Catch ex As Exception

            Me.DadosRecHab.RetornoED.CodMsg = String.Empty
            Me.DadosRecHab.RetornoED.Mensagem = ex.Message
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DadosHab the same way, parsing only on D0000.
    ''' </summary>
    Public Sub DadosHabilitacaoGpn(codIndividuo As Int64)
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim Ret = oEmail.getDadosHabilitacaoGpn(Me._sessao, oProp, codIndividuo)
            Me.DadosHab.RetornoED = GerenciadorString.VerificarRetornoWebServices(Ret.RetornoED)

            If Me.DadosHab.RetornoED.CodMsg = "D0000" Then
                Me.DadosHab = GerenciadorBase.Parse(Of habilitacaoGpnED, GpnEmailWS.habilitacaoGpnED)(Ret)
            End If

            oEmail.Abort()
        Catch ex As Exception

            Me.DadosHab.RetornoED.CodMsg = String.Empty
            Me.DadosHab.RetornoED.Mensagem = ex.Message
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' No parse follows, so the validation outcome is just the CodMsg and Mensagem left in
    ''' DadosValCam's RetornoED.
    ''' </summary>
    Public Sub ValidaTaxaMulta(CodigoRenainf As Int64, ByVal codcampo As Integer, ByVal valor As Decimal)
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME


            Dim Ret = oEmail.validaTaxaMulta(Me._sessao, oProp, CodigoRenainf, codcampo, valor)
            Me.DadosValCam.RetornoED = GerenciadorString.VerificarRetornoWebServices(Ret.RetornoED)

            oEmail.Abort()
        Catch ex As Exception

            Me.DadosValCam.RetornoED.CodMsg = String.Empty
            Me.DadosValCam.RetornoED.Mensagem = ex.Message
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Writes into the same Dados as GetDadosEmail, replacing it on D0000 with the parsed response
    ''' for nroAutoInfracao.
    ''' </summary>
    Public Sub ObterNumeroProcesso(nroAutoInfracao As Long)
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim Ret = oEmail.obterNumeroProcesso(Me._sessao, oProp, nroAutoInfracao)
            Me.Dados.RetornoED = GerenciadorString.VerificarRetornoWebServices(Ret.RetornoED)

            If Dados.RetornoED.CodMsg = "D0000" Then
                Dados = GerenciadorBase.Parse(Of GpnED, GpnEmailWS.gpnED)(Ret)
            End If

            oEmail.Abort()
        Catch ex As Exception
            Me.Dados.RetornoED.CodMsg = String.Empty
            Me.Dados.RetornoED.Mensagem = ex.Message
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no input beyond session and terminal data. On D0000 the service's gpnED response is
    ''' parsed into origemMedidaAdmED and stored in DadosMedidaAdm.
    ''' </summary>
    Sub OrigemMedidaAdmAtivos()
        Dim oEmail As GpnEmailWS.IEmailWS = Nothing

        Try
            oEmail = GerenciadorProxy.AbrirProxyEmail

            Dim oProp As New GpnEmailWS.controlePropriedades
            oProp.ipTerminal = Glo.GLO_IP
            oProp.nroTerminal = Glo.GLO_PC_NOME

            Dim Ret = oEmail.origemMedidaAdmAtivos(Me._sessao, oProp)
            Me.DadosMedidaAdm.RetornoED = GerenciadorString.VerificarRetornoWebServices(Ret.RetornoED)

            If Me.DadosMedidaAdm.RetornoED.CodMsg = "D0000" Then
                Me.DadosMedidaAdm = GerenciadorBase.Parse(Of origemMedidaAdmED, GpnEmailWS.gpnED)(Ret)
            End If

            oEmail.Abort()
        Catch ex As Exception
            Me.DadosMedidaAdm.RetornoED.CodMsg = String.Empty
            Me.DadosMedidaAdm.RetornoED.Mensagem = ex.Message
        Finally
            If Not oEmail Is Nothing Then oEmail.Abort()
        End Try
    End Sub

End Class
