Imports System.IdentityModel.Selectors
Imports System.IdentityModel.Tokens
Imports System.Net
Imports System.ServiceModel
Imports Teltalix.Infra
Imports Teltalix.Infra.ED
Imports Teltalix.Infra.Configuracao
Imports Teltalix.Infra.Mainframe
Imports Teltalix.Infra.Mainframe.Veltadex
Imports Teltalix.Infra.Persist
Imports Teltalix.Infra.Persist.BD
Imports Teltalix.Infra.Proxy
Imports Teltalix.Infra.Seguranca
Imports Teltalix.Infra.Seguranca.Servico
Imports Teltalix.Infra.Servico.Cliente
Imports Teltalix.Service.Dne

Namespace Cadastro
    ' No PersistBDTab: the table is CADASTRO_CLIENTE (namespace part and class name).
    Public Class ClienteED
        Inherits BaseED
        ''' <summary>
        ''' This is the key column: ConsultaSimples below finds a row with only CodCliente set, and
        ''' the table makes COD_CLIENTE its primary key.
        ''' </summary>
        <PersistBDCol(ChavePrimaria:=True)>
        Public Property CodCliente As Integer
        ''' <summary>
        ''' NOME_CLIENTE is NOT NULL in the table, so every inclusion must carry a name.
        ''' </summary>
        Public Property NomeCliente As String
        ''' <summary>
        ''' Contem makes the Cidade filter use LIKE, as OperadorComparacao maps it.
        ''' </summary>
        <PersistBDCol(Comparacao:=Util.OperadoresComparacao.Contem)>
        Public Property Cidade As String
    End Class

    ''' <summary>
    ''' The proxy's security check keys on the declaring type's name plus the method name, so Grava
    ''' is looked up as the action IClienteRN.Grava read in Configuracao.
    ''' </summary>
    Public Interface IClienteRN
        Sub Grava(ByVal cliente As ClienteED)
        Function Conta() As Long
    End Interface

    ' ProxyFactory finds it by the interface's name.
    Public Class ClienteRN
        Implements IClienteRN

        ''' <summary>
        ''' Creates a persist object on each call and inserts the ClienteED passed in.
        ''' </summary>
        Public Sub Grava(ByVal cliente As ClienteED) Implements IClienteRN.Grava
            PersistFactory.CreatePersist(Of ClienteED)().Inclui(cliente)
        End Sub

        ''' <summary>
        ''' Counts with a blank ClienteED as the filter value.
        ''' </summary>
        Public Function Conta() As Long Implements IClienteRN.Conta
            Return PersistFactory.CreatePersist(Of ClienteED)().Conta(New ClienteED)
        End Function
    End Class
End Namespace

''' <summary>
''' Widths 7, 9, 8 and 5 add up to 29 positions for this record's fields in the fixed-width message.
''' </summary>
Public Class PagamentoED
    <CampoMensagem(Tamanho:=7)>
    Public Property Placa As String
    <CampoMensagem(Tamanho:=9, Decimais:=2)>
    Public Property Valor As Decimal
    ''' <summary>
    ''' The yyyyMMdd pattern yields 4 + 2 + 2 = 8 digits, exactly the field width.
    ''' </summary>
    <CampoMensagem(Tamanho:=8, FormatoDateTime:="yyyyMMdd")>
    Public Property DtPagamento As Date
    ''' <summary>
    ''' Right alignment puts the one-character value "2" used below at the last of its five
    ''' positions.
    ''' </summary>
    <CampoMensagem(Tamanho:=5, Alinhamento:=TipoAlinhamento.Direita)>
    Public Property Parcela As String
End Class

''' <summary>
''' The contract namespace must match the one on the EcoResponse the local server writes, or the
''' client cannot read EcoResult.
''' </summary>
<ServiceContract([Namespace]:="http://exemplo/")>
Public Interface IEco
    <OperationContract()>
    Function Eco(ByVal texto As String) As String
End Interface

' The password the sign-in service (not in this tree) takes for ABC#123, as the service sets it on UsuarioSenhaCredential.
Public Class SenhaExemplo
    Inherits UserNamePasswordValidator
    ''' <summary>
    ''' Accepts one password only; the authenticator calls this only because ServicoCliente sets
    ''' Custom mode and this validator on the credential.
    ''' </summary>
    Public Overrides Sub Validate(ByVal usuario As String, ByVal senha As String)
        If senha <> "TCK=ticket" Then Throw New SecurityTokenValidationException("Senha inválida para o usuário '" & usuario & "'.")
    End Sub
End Class

Public Module Exemplo

    ''' <summary>
    ''' Persist recreates the table, inserts clients 1 and 2 and deletes 2; Proxy then counts that
    ''' table and adds client 3 to it, so it must run after Persist.
    ''' </summary>
    Public Sub Main()
        Configuracao()
        Persist()
        Proxy()
        Mainframe()
        ServicoCliente()
        Dne()
    End Sub

    Private Sub Titulo(ByVal texto As String)
        Console.WriteLine()
        Console.WriteLine("== " & texto)
    End Sub

    ''' <summary>
    ''' Action keys take the form "Interface.Metodo", the same form ProxyUtil.VerificaSeguranca
    ''' builds from the called method.
    ''' </summary>
    Private Sub Configuracao()
        Titulo("014 Configuracao: prInfraConfig")
        Dim cfg As PRInfraConfig = PRInfraConfig.GetPRInfraConfig
        Console.WriteLine("proxy: " & cfg.Proxy.Implementacao.ToString & ", seguranca=" & cfg.Proxy.Seguranca)
        Console.WriteLine("persist: atzLockOtimista=" & cfg.Persist.AtzLockOtimista & ", ctrAtuNoInsert=" & cfg.Persist.CtrAtuNoInsert)
        Console.WriteLine("seguranca: " & cfg.Seguranca.Implementacao.ToString & ", sistema " & cfg.Seguranca.Sistema.NomeSistemaSeg &
                          ", ação IClienteRN.Grava = " & cfg.Seguranca.Acoes("IClienteRN.Grava").NomeAcaoSeg)
    End Sub

    Private Sub Persist()
        Titulo("014 Persist on PostgreSQL (connection 'gid' of App.config)")
        ' The cast reaches PersistBD members used below, such as GetDatabase and GetCommandInclui;
        ' it throws if the factory returns another persist type.
        Dim persist As PersistBD(Of Cadastro.ClienteED) = CType(PersistFactory.CreatePersist(Of Cadastro.ClienteED)(), PersistBD(Of Cadastro.ClienteED))
        Dim db As IDatabase = persist.GetDatabase()
        Console.WriteLine("database: " & db.ToString)
        ' Dropping and recreating the table lets each run reuse codes 1 to 3 without key
        ' conflicts; the CTR_ columns hold the control values read back as CtrDthInc and
        ' CtrCliInc.
        db.ExecuteNonQuery(db.GetSqlStringCommand("DROP TABLE IF EXISTS CADASTRO_CLIENTE"))
        db.ExecuteNonQuery(db.GetSqlStringCommand("CREATE TABLE CADASTRO_CLIENTE (COD_CLIENTE INTEGER PRIMARY KEY, NOME_CLIENTE VARCHAR(60) NOT NULL, CIDADE VARCHAR(60), " &
                                                "CTR_DTH_INC TIMESTAMP, CTR_CLI_INC VARCHAR(10), CTR_OPER_INC BIGINT, CTR_DTH_ATU TIMESTAMP, CTR_CLI_ATU VARCHAR(10), CTR_OPER_ATU BIGINT)"))

        Dim ana As New Cadastro.ClienteED With {.CodCliente = 1, .NomeCliente = "Ana", .Cidade = "Campinas"}
        ' Only builds and prints the command text; the row is written by Inclui on the next line.
        Console.WriteLine(persist.GetCommandInclui(ana).CommandText)
        persist.Inclui(ana)
        persist.Inclui(New Cadastro.ClienteED With {.CodCliente = 2, .NomeCliente = "Rui", .Cidade = "Santos"})

        ' Looks the row up by its key alone; the returned object also carries the control fields
        ' printed next.
        Dim lido = persist.ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 1})
        Console.WriteLine("ConsultaSimples: " & lido.NomeCliente & ", " & lido.Cidade & ", incluído em " & lido.CtrDthInc)
        lido.Cidade = "Sorocaba"
        ' Altera sends back the object just read, with its control fields, after only Cidade has
        ' changed.
        persist.Altera(lido)
        Console.WriteLine("Altera: cidade agora " & persist.ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 1}).Cidade)

        ' props limits the columns Lista fills to NomeCliente and Cidade, and ordem sorts by
        ' NomeCliente.
        Dim props = {GetType(Cadastro.ClienteED).GetProperty("NomeCliente"), GetType(Cadastro.ClienteED).GetProperty("Cidade")}
        Dim ordem As New List(Of PersistOrdem) From {New PersistOrdem(GetType(Cadastro.ClienteED).GetProperty("NomeCliente"))}
        ' Cidade carries the filter text, which is compared with LIKE because of its Contem
        ' attribute.
        Dim pesq As New Cadastro.ClienteED With {.Cidade = "san"}
        Console.WriteLine(persist.GetCommandLista(pesq, props, ordem).CommandText)
        For Each c In persist.Lista(pesq, props, ordem)
            Console.WriteLine("Lista: " & c.NomeCliente & " (" & c.Cidade & ")")
        Next
        Console.WriteLine("Conta: " & persist.Conta(New Cadastro.ClienteED))
        ' Exclui takes the row just read and returns a count, which is printed before the word
        ' registro.
        Console.WriteLine("Exclui: " & persist.Exclui(persist.ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 2})) & " registro")

        ' The paged lists are written for SQL Server and Oracle only; this SQL does not run on
        ' PostgreSQL or MariaDB.
        For Each tp In {TipoBDProvider.SqlClient, TipoBDProvider.OracleClient}
            ' This loop runs no command; it prints the paged SQL text built for each provider.
            Dim p As New PersistBD(Of Cadastro.ClienteED)("Server=srv;Data Source=srv;User Id=u;Password=p", tp)
            Console.WriteLine(tp.ToString & ": " & p.MontaPaginacao(p.GetCommandLista(New Cadastro.ClienteED, props, ordem), New ListaConfig(TipoLista.PaginadaComContinua, 20, 2)).CommandText)
        Next
    End Sub

    Private Sub Proxy()
        Titulo("014 Proxy (Castle DynamicProxy, security from prInfraConfig)")
        Dim rn As Cadastro.IClienteRN = CType(ProxyFactory.CreateProxy(GetType(Cadastro.IClienteRN)), Cadastro.IClienteRN)
        Console.WriteLine(rn.GetType.Name & ", Conta: " & rn.Conta())
        ' This ClienteED has no Credencial, so the proxy finds usuario Nothing and throws
        ' SecurityException while security is on and Grava is listed; otherwise client 3 is
        ' written here and the next Grava repeats the same key.
        Try
            rn.Grava(New Cadastro.ClienteED With {.CodCliente = 3, .NomeCliente = "Eva"})
        Catch ex As System.Security.SecurityException
            Console.WriteLine("Grava sem credencial: " & ex.Message)
        End Try
        ' Only the SoeIbm fields are set, so Usuario, and with it ToString, stay Nothing.
        Dim cred As New Credencial With {.TipoSeguranca = TipoSeguranca.SoeIbm, .SiglaOrganizacao = "ABC", .Matricula = 123}
        rn.Grava(New Cadastro.ClienteED With {.CodCliente = 3, .NomeCliente = "Eva", .Credencial = cred})
        ' CtrCliInc shows what the persistence layer recorded as the including client for the row
        ' written with the credential.
        Console.WriteLine("Grava com credencial: Conta " & rn.Conta() & ", incluído por " &
                          PersistFactory.CreatePersist(Of Cadastro.ClienteED)().ConsultaSimples(New Cadastro.ClienteED With {.CodCliente = 3}).CtrCliInc)
    End Sub

    Private Sub Mainframe()
        Titulo("014 Mainframe: Veltadex message through the ZenreNix.GCIDIV stand-in")
        Dim cab As New VeltadexED With {.Sistema = "GID", .Servico = "VEI", .Programa = "PAGRES", .Transacao = "PAG-RES", .Matricula = "123"}
        ' The header goes to the constructor, and the record type fixes the body layout through
        ' its CampoMensagem attributes.
        Dim msg As New MensagemVeltadex(Of PagamentoED)(cab)
        ' Placa fills its 7 positions exactly and Valor has the 2 decimals that Decimais allows;
        ' the raw texts printed next are read after Envia.
        Dim ret As PagamentoED = msg.Envia(New PagamentoED With {.Placa = "ABC1234", .Valor = 1234.5D, .DtPagamento = New Date(2024, 3, 5), .Parcela = "2"})
        Console.WriteLine("enviada:  [" & msg.MensagemEnvio & "]")
        Console.WriteLine("recebida: [" & msg.MensagemRetorno & "]")
        Console.WriteLine("lida: placa " & ret.Placa & ", valor " & ret.Valor & ", data " & ret.DtPagamento.ToString("dd/MM/yyyy") & ", parcela [" & ret.Parcela & "]")
    End Sub

    Private Sub ServicoCliente()
        Titulo("004 SecurityBehavior to a service on 127.0.0.1 that checks the header with 014's UsuarioSenhaCredential")
        ' The service side: the token manager of UsuarioSenhaCredential, with the password check the service sets on it.
        Dim credencial As New UsuarioSenhaCredential
        ' Without Custom mode and a validator, the authenticator skips validation and accepts any
        ' non-empty password in the sigla#matricula form.
        credencial.UserNameAuthentication.UserNamePasswordValidationMode = System.ServiceModel.Security.UserNamePasswordValidationMode.Custom
        credencial.UserNameAuthentication.CustomUserNamePasswordValidator = New SenhaExemplo
        ' Asks the manager for the user-name token authenticator, which is the server-side check
        ' the listener applies to each request.
        Dim autenticador = credencial.CreateSecurityTokenManager().CreateSecurityTokenAuthenticator(New SecurityTokenRequirement With {.TokenType = SecurityTokenTypes.UserName}, Nothing)
        Dim ouvinte As New HttpListener
        ouvinte.Prefixes.Add("http://127.0.0.1:18481/")
        ouvinte.Start()
        ' The task serves exactly two requests, one per password in the loop below, and
        ' servidor.Wait returns only after both.
        Dim servidor = Threading.Tasks.Task.Run(Sub()
                                                    For i = 1 To 2
                                                        Dim ctx = ouvinte.GetContext()
                                                        Dim doc As New Xml.XmlDocument
                                                        doc.Load(ctx.Request.InputStream)
                                                        ' Prints the envelope's first child, which is its
                                                        ' header when one is present, to show what
                                                        ' SecurityBehavior sent.
                                                        Console.WriteLine(doc.DocumentElement.FirstChild.OuterXml)
                                                        Dim corpo = "<EcoResponse xmlns=""http://exemplo/""><EcoResult>ok</EcoResult></EcoResponse>"
                                                        Try
                                                            ' GetElementsByTagName matches qualified names, so
                                                            ' the header must use the wsse prefix; a missing
                                                            ' element yields Nothing and InnerText then throws.
                                                            autenticador.ValidateToken(New UserNameSecurityToken(doc.GetElementsByTagName("wsse:Username")(0).InnerText, doc.GetElementsByTagName("wsse:Password")(0).InnerText))
                                                        Catch ex As SecurityTokenException
                                                            ' Escape keeps the message from breaking the XML,
                                                            ' and the 500 status with a fault body makes the WCF
                                                            ' client raise FaultException.
                                                            corpo = "<s:Fault><faultcode>s:Client</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></s:Fault>"
                                                            ctx.Response.StatusCode = 500
                                                        End Try
                                                        Dim resposta = Text.Encoding.UTF8.GetBytes("<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Body>" & corpo & "</s:Body></s:Envelope>")
                                                        ctx.Response.ContentType = "text/xml; charset=utf-8"
                                                        ctx.Response.OutputStream.Write(resposta, 0, resposta.Length)
                                                        ctx.Response.Close()
                                                    Next
                                                End Sub)
        ' The first password is the one SenhaExemplo accepts; the second is refused.
        For Each senha In {"TCK=ticket", "TCK=outro"}
            Dim fabrica As New ChannelFactory(Of IEco)(New BasicHttpBinding, New EndpointAddress("http://127.0.0.1:18481/"))
            fabrica.Credentials.UserName.UserName = "ABC#123"
            fabrica.Credentials.UserName.Password = senha
            ' SecurityBehavior supplies the header from which the server reads the user name and
            ' password.
            fabrica.Endpoint.Behaviors.Add(New SecurityBehavior)
            Try
                Console.WriteLine("senha " & senha & ": resposta " & fabrica.CreateChannel().Eco("x"))
            Catch ex As FaultException
                Console.WriteLine("senha " & senha & ": recusada: " & ex.Message)
            End Try
        Next
        ' Waits for both requests to finish before closing the listener, so neither reply is cut
        ' off.
        servidor.Wait()
        ouvinte.Close()
    End Sub

    Private Sub Dne()
        Titulo("003 Dne: each consulta against the DNE stand-in (stubs/DneService)")
        ' Using disposes the server at the end, even if a query throws.
        Using servidor As New DneService.DneServidor("http://127.0.0.1:18480/dne/", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dne.txt"))
            servidor.Inicia()
            Dim srv As New LogradouroRemoteService("chave")
            Dim ed As New LogradouroED With {.cep = "01310100", .uf = "SP", .localidade = "São Paulo", .logradouro = "Paulista", .nro = 1000}
            srv.setED(ed)
            Dim l = srv.consultaCep()
            Console.WriteLine("consultaCep 01310100: " & l.logradouroExtenso & ", " & l.bairro & ", " & l.localidade & "/" & l.uf & " (" & l.nroIniTrecho & " a " & l.nroFimTrecho & ")")
            For Each l In srv.consultaLogradouro()
                Console.WriteLine("consultaLogradouro Paulista 1000: " & l.cep & " " & l.logradouroExtenso)
            Next
            ' The same ed given to setED is changed here and is not passed again before the
            ' phonetic search.
            ed.logradouro = "Luiz Antonio"
            ed.nro = 0
            For Each l In srv.consultaFoneticaLogradouro()
                Console.WriteLine("consultaFoneticaLogradouro Luiz Antonio: " & l.cep & " " & l.logradouroExtenso)
            Next
            Console.WriteLine("consultaPaisPorSigla AR: " & CStr(srv.consultaPaisPorSigla("AR").nomePO))
            For Each p In srv.consultaPaisPorNome("unid")
                Console.WriteLine("consultaPaisPorNome unid: " & CStr(p.sigla3) & " " & CStr(p.nomePO))
            Next
            Console.WriteLine("consultaUFPorSigla PE: " & CStr(srv.consultaUFPorSigla("PE").nome))
            For Each u In srv.consultaUFPorNome("mato")
                Console.WriteLine("consultaUFPorNome mato: " & CStr(u.sigla) & " " & CStr(u.nome))
            Next
        End Using
    End Sub

End Module
