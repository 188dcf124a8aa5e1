' Composes and sends an email from a Windows form, either with a stored oficio PDF attached or
' from a preset text loaded for a penalty process. One of the two CarregaForm overloads must run
' first: it sets msTipoEmail and either moOficioED or moEmailPesqED and moPPED, fills recipient,
' subject, body and attachments from web service clients, then shows the form. On OK,
' ValidaCamposEmail copies the fields into two parallel emailED objects, one per service, and
' AdicionaAnexosEmail adds every listed file to both as base64. msTipoEmail then picks the send
' path: "OFICIO" uses the oficio service and marks the oficio as emailed, while "CFC" and
' "ORGAOORIGEM" use the email service with moEmailPesqED. Each service client is created for one
' call, given session data with gSubSetaDadosSessao and passed to FechaCliente in a Finally.
#Region "Imports"
Imports JalsaRia
Imports JalsaRia.CFunGen
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnOficioWS
Imports ZALVORO.GpnEmailWS
Imports System.ServiceModel
#End Region
Public Class frmEmail
#Region " CARGA DO FORM E VARIÁVEIS "

    ''' <summary>
    ''' Set only by the oficio overload of CarregaForm and replaced by the OK handler after sending;
    ''' both overloads return it, so the type-based overload returns whatever it already holds.
    ''' </summary>
    Private moOficioED As oficioED
    ''' <summary>
    ''' Selects the flow: "OFICIO", "CFC" or "ORGAOORIGEM"; with any other value the OK handler
    ''' validates the fields but sends nothing.
    ''' </summary>
    Private msTipoEmail As String
    ''' <summary>
    ''' Built by the type-based overload; the OK handler attaches the composed email to it and sends
    ''' it, so that path depends on the overload having run.
    ''' </summary>
    Private moEmailPesqED As GpnEmailWS.emailPesqED
    ''' <summary>
    ''' Declared as Object, so codProcessoPenalidade and codTipoProcessoPenalidade are resolved
    ''' late-bound at run time.
    ''' </summary>
    Private moPPED As Object

    ''' <summary>
    ''' Oficio overload: lists the oficio's processes, attaches its stored PDF and loads the sender
    ''' list, then fills Para from the vara contact. When tipoOrgao is "CFC", the CFC email from the
    ''' email service replaces that contact. Subject and body depend on setorOrganizacao.
    ''' </summary>
    Public Function CarregaForm(ByVal oficioED As oficioED) As Object
        ' Created only in the CFC branch; it starts as Nothing so the Finally has a value to pass
        ' even when that branch is skipped.
        Dim moGpnEmailRN As ZALVORO.GpnEmailWS.GpnEmailRNImplClient = Nothing
        Try
            moOficioED = oficioED
            msTipoEmail = "OFICIO"

            'Preenche lista de processos
            Call PopulaListaProcessos()
            'Adiciona Ofício como anexo
            Call AdicionaOficioComoAnexo()
            'PopulaComboRemetente
            Call PopulaComboRemetente()

            If oficioED.varaED IsNot Nothing Then
                prPara.Text = oficioED.varaED.emailContato
            End If

            If moOficioED.tipoOrgao = "CFC" Then

                'Consultar email CFC
                Dim moEmailCFCPesqED As New GpnEmailWS.emailPesqED
                ' The first 8 characters of orgaoDestino are the client code, e.g. "12345678X"
                ' gives "12345678"; Mid returns the whole string when it is shorter.
                moEmailCFCPesqED.codClienteK200 = Mid(moOficioED.orgaoDestino, 1, 8)

                moGpnEmailRN = New ZALVORO.GpnEmailWS.GpnEmailRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEmail"))
                gSubSetaDadosSessao(moGpnEmailRN)
                Dim sEmailCFC As String
                sEmailCFC = moGpnEmailRN.consultaEmailCredenciadoKGID200(moEmailCFCPesqED)

                ' A result of length 0 or 1 keeps the vara address already in Para.
                If sEmailCFC.Length > 1 Then
                    prPara.Text = sEmailCFC.Trim()
                End If

            End If

            ' CPM gets a fixed subject with name and CPF. Other sectors use the driver name as
            ' subject, and their vocativo has " -" removed, so "Senhor Juiz -" becomes "Senhor
            ' Juiz".
            If moOficioED.setorOrganizacao = "CPM" Then
                prAssunto.Text = "Resultado de Medida Administrativa de " & moOficioED.nomeCondutor & ", CPF " & moOficioED.cpf
                ' Both bodies contain "a sua solicitação.", the marker prAdicionar_Click splits on
                ' when extending the text.
                prCorpo.Text = "Senhor(a); " & vbCrLf & "Encaminhamos, em anexo, o Ofício " & moOficioED.codOficioFormatado & " em resposta a sua solicitação." & vbCrLf & vbCrLf & "Atenciosamente," & vbCrLf & goGeral.MTM.NomeOperador & vbCrLf & "Coordenadoria Psicológica e Médica" & vbCrLf & "CALMETEC/RS - Divisão de Habilitação"
            Else
                prAssunto.Text = oficioED.nomeCondutor
                prCorpo.Text = oficioED.destVocativo.Replace(" -", "") & "; " & vbCrLf & "Encaminhamos, em anexo, o Ofício " & moOficioED.codOficioFormatado & " em resposta a " & "sua solicitação." & vbCrLf & vbCrLf & "Atenciosamente," & vbCrLf & goGeral.MTM.NomeOperador & vbCrLf & "CALMETEC/RS" & vbCrLf & "Divisão de Suspensão e Cassação de Condutores"
            End If
            goGeral.ShowForm(Me, True)
            CarregaForm = moOficioED
        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(moGpnEmailRN)
        End Try
    End Function

    ''' <summary>
    ''' Type-based overload: loads a preset email for the process in ppED, with the text type chosen
    ''' from sTipoEmail. For "CFC" Para takes the first service recipient; otherwise it takes
    ''' sEmailOrgao, which defaults to an empty string. The process code is added to the list even
    ''' when no email is returned.
    ''' </summary>
    Public Function CarregaForm(ByVal sTipoEmail As String, ByVal ppED As Object, Optional ByVal sEmailOrgao As String = "") As Object
        Dim oGpnEmailRN As ZALVORO.GpnEmailWS.GpnEmailRNImplClient = Nothing
        Try
            oGpnEmailRN = New ZALVORO.GpnEmailWS.GpnEmailRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEmail"))
            gSubSetaDadosSessao(oGpnEmailRN)
            ' This instance is replaced by the carregarEmail result.
            Dim oEmailED As New GpnEmailWS.emailED

            moEmailPesqED = New GpnEmailWS.emailPesqED
            moPPED = ppED
            msTipoEmail = sTipoEmail

            'Processo
            moEmailPesqED.codProcessoPenalidade = ppED.codProcessoPenalidade
            ' The Specified flags make the serializer send these values; without them the process
            ' code and text type would be omitted from the request.
            moEmailPesqED.codProcessoPenalidadeSpecified = True
            'Tipo Email
            If msTipoEmail = "CFC" Then
                moEmailPesqED.tipoTextoEnum = GpnEmailWS.tipoTextoEnum.CARTA_EMAIL_CREDENCIADO
                moEmailPesqED.tipoTextoEnumSpecified = True
            ElseIf msTipoEmail = "ORGAOORIGEM" Then
                moEmailPesqED.tipoTextoEnum = GpnEmailWS.tipoTextoEnum.EMAIL_ORGAO_ORIGEM
                moEmailPesqED.tipoTextoEnumSpecified = True
            End If

            'Carrega
            oEmailED = oGpnEmailRN.carregarEmail(moEmailPesqED)

            If Not oEmailED Is Nothing Then
                prRemetente.Text = oEmailED.remetente

                If msTipoEmail = "CFC" Then
                    If Not oEmailED.destinatarios Is Nothing Then
                        ' Only the first returned recipient is used.
                        prPara.Text = oEmailED.destinatarios(0)
                    End If

                Else
                    prPara.Text = sEmailOrgao
                End If

                If Not oEmailED.destinatariosCC Is Nothing Then
                    ' Only the first CC address is shown.
                    prCC.Text = oEmailED.destinatariosCC(0)
                End If

                prAssunto.Text = oEmailED.assunto
                prCorpo.Text = oEmailED.mensagem
            End If
            lstProcessos.Items.Add(ppED.codProcessoPenalidade)
            goGeral.ShowForm(Me, True)
            CarregaForm = moOficioED

        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(oGpnEmailRN)
        End Try
    End Function

    ''' <summary>
    ''' Adds the selected file paths as attachments. In OFICIO mode the body is split on "a sua
    ''' solicitação." and rejoined with ", bem como os documentos solicitados." added. The Contains
    ''' check stops a second extension, and a body where the split does not give exactly two parts
    ''' is left unchanged.
    ''' </summary>
    Private Sub prAdicionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prAdicionar.Click
        Try

            Dim sCaminho As String
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim aAnexos() = OpenFileDialog1.FileNames

                For Each sCaminho In aAnexos
                    clbAnexos.Items.Add(sCaminho)
                Next

                If msTipoEmail = "OFICIO" Then
                    If prCorpo.Text.Contains("os documentos solicitados") = False Then
                        Dim aCorpo() = prCorpo.Text.Split(New String() {"a sua solicitação."}, StringSplitOptions.None)
                        If aCorpo.Length = 2 Then
                            prCorpo.Text = aCorpo(0) & " a sua solicitação, bem como os documentos solicitados." & aCorpo(1)
                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removes every checked item, last checked first. Each removal shrinks CheckedItems, so the
    ''' loop ends when none is left; with nothing checked only a warning is shown.
    ''' </summary>
    Private Sub prRemover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prRemover.Click
        Try
            If clbAnexos.CheckedItems.Count > 0 Then
                While clbAnexos.CheckedItems.Count <> 0
                    clbAnexos.Items.Remove(clbAnexos.CheckedItems(clbAnexos.CheckedItems.Count - 1))
                End While
            Else
                goGeral.FunGen.Aviso("Nenhum anexo selecionado")
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the late-bound PRILAREN module for a document of the selected process (Nothing when
    ''' none is selected), and adds a non-empty returned path to the attachments.
    ''' </summary>
    Private Sub prAddProc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prAddProc.Click
        Try

            Dim oPRILAREN As Object = Nothing
            Dim sRetorno As String
            oPRILAREN = goGeral.PegaAutoModulo("PRILAREN")

            If Not oPRILAREN Is Nothing Then
                sRetorno = CStr(oPRILAREN.CEspecifica.fshowlistadocumentos(lstProcessos.SelectedItem))
                If sRetorno <> "" Then
                    clbAnexos.Items.Add(sRetorno)
                End If
            Else
                goGeral.FunGen.Aviso("Módulo PRILAREN não carregado!")
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the process codes linked to moOficioED, so CarregaForm must set that field first; a
    ''' Nothing result disables the add-process button.
    ''' </summary>
    Private Sub PopulaListaProcessos()
        Dim moOficioRN As GpnOficioRNImplClient = Nothing
        Try
            moOficioRN = New GpnOficioRNImplClient(GetBind, GetEndpointAddress("GpnOficio"))
            gSubSetaDadosSessao(moOficioRN)
            Dim ProcessosOficioED() As processoOficioED
            ProcessosOficioED = moOficioRN.consultaListProcessosPorOficio(moOficioED)

            If ProcessosOficioED IsNot Nothing Then
                For Each processoOficio In ProcessosOficioED
                    lstProcessos.Items.Add(processoOficio.codProcessoPenalidade)
                Next
            Else
                prAddProc.Enabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(moOficioRN)
        End Try
    End Sub

#End Region
#Region " OK DO FORM "

    ''' <summary>
    ''' Sends only after ValidaCamposEmail has filled both email objects. On OFICIO, the status
    ''' change to OfiEmailEnviado follows only if enviarEmail returns without an exception;
    ''' otherwise TrataErro runs and the form stays open.
    ''' </summary>
    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim oOficioMailRN As ZALVORO.GpnOficioWS.GpnOficioRNImplClient = Nothing
        Dim moOficioRN2 As GpnOficioRNImplClient = Nothing
        Dim oEmailRN2 As GpnEmailRNImplClient = Nothing
        Try
            Dim oEmailED As New ZALVORO.GpnEmailWS.emailED
            Dim oOficioEmailED As New ZALVORO.GpnOficioWS.emailED

            Dim bOKValidacao As Boolean
            bOKValidacao = ValidaCamposEmail(oEmailED, oOficioEmailED)

            If bOKValidacao = True Then
                If msTipoEmail = "OFICIO" Then
                    'Envia o e-mail.
                    oOficioMailRN = New ZALVORO.GpnOficioWS.GpnOficioRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnOficio"))
                    gSubSetaDadosSessao(oOficioMailRN)
                    oOficioEmailED.mimeType = "text/plain"
                    Call oOficioMailRN.enviarEmail(oOficioEmailED)

                    'Seta status do Ofício de "EM ELABORAÇÃO" para "EMAIL ENVIADO".
                    goGeral.FunGen.Aviso("Email enviado com sucesso!")

                    moOficioRN2 = New GpnOficioRNImplClient(GetBind, GetEndpointAddress("GpnOficio"))
                    gSubSetaDadosSessao(moOficioRN2)

                    moOficioED.codGddSituacOfi = e_gddSituacOfi.OfiEmailEnviado
                    moOficioED.codGddSituacOfiSpecified = True

                    ' The service's returned object replaces the local oficio, so the caller of
                    ' CarregaForm sees the confirmed state.
                    moOficioED = moOficioRN2.confirmaEmailEnviado(moOficioED)

                    Call Me.Close()
                ElseIf msTipoEmail = "CFC" Or msTipoEmail = "ORGAOORIGEM" Then
                    oEmailRN2 = New GpnEmailRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEmail"))
                    gSubSetaDadosSessao(oEmailRN2)

                    ' Process type 13 needs an explicit confirmation with No as default; Exit Sub
                    ' still runs the Finally that closes the clients.
                    If Not moPPED Is Nothing AndAlso moPPED.codTipoProcessoPenalidade = 13 Then
                        Dim msgEnviar As MsgBoxResult = MsgBox("Confirma o envio do E-Mail?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2)

                        If msgEnviar = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If

                    oEmailED.mimeType = "text/plain"
                    ' The composed email travels inside the query loaded by CarregaForm, so the
                    ' service also receives the process code and text type.
                    moEmailPesqED.emailED = oEmailED
                    oEmailRN2.enviarEmailPorTipo(moEmailPesqED)

                    goGeral.FunGen.Aviso("Email enviado com sucesso!")
                    Call Me.Close()
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(oOficioMailRN)
            FechaCliente(moOficioRN2)
            FechaCliente(oEmailRN2)
        End Try
    End Sub
    ''' <summary>
    ''' Every path in clbAnexos, checked or not, becomes an attachment on both email objects. The
    ''' services return the updated objects, which are assigned back through ByRef. Returns False
    ''' after TrataErro on any failure, when earlier files may already be attached.
    ''' </summary>
    Private Function AdicionaAnexosEmail(ByRef emailED As ZALVORO.GpnEmailWS.emailED, ByRef emailOficioED As ZALVORO.GpnOficioWS.emailED) As Boolean
        'Adiciona cada arquivo da lista como anexo (pdfED) aos dois e-mails
        Dim GpnEmailRN As ZALVORO.GpnEmailWS.GpnEmailRNImplClient = Nothing
        Dim GpnOficioRN As ZALVORO.GpnOficioWS.GpnOficioRNImplClient = Nothing
        Try
            GpnEmailRN = New ZALVORO.GpnEmailWS.GpnEmailRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEmail"))
            gSubSetaDadosSessao(GpnEmailRN)

            GpnOficioRN = New ZALVORO.GpnOficioWS.GpnOficioRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnOficio"))
            gSubSetaDadosSessao(GpnOficioRN)

            For Each fileItem In clbAnexos.Items
                ' The name sent is the part after the last backslash or path separator, so
                ' "C:\temp\a.pdf" becomes "a.pdf".
                Dim nomeArqSplit() As String = fileItem.Split("\"c, IO.Path.DirectorySeparatorChar)
                Dim nomeArq As String = nomeArqSplit(nomeArqSplit.Length() - 1)
                ' The file is read once and the same base64 text goes to both services.
                Dim CodConvert64Arq As String = ConvertFileToBase64(fileItem)

                Dim pdfED = New ZALVORO.GpnEmailWS.pdfED()
                pdfED.pdfBase64 = CodConvert64Arq
                pdfED.nomeDoArquivo = nomeArq
                emailED = GpnEmailRN.adicionaAnexosEmail(emailED, pdfED)

                Dim pdfOficioED = New ZALVORO.GpnOficioWS.pdfED()
                pdfOficioED.pdfBase64 = CodConvert64Arq
                pdfOficioED.nomeDoArquivo = nomeArq
                emailOficioED = GpnOficioRN.adicionaAnexosEmail(emailOficioED, pdfOficioED)

            Next
            Return True
        Catch ex As Exception
            TrataErro(ex)

        Finally
            FechaCliente(GpnEmailRN)
            FechaCliente(GpnOficioRN)
        End Try
        ' Reached only when the Catch has run.
        Return False
    End Function

    ''' <summary>
    ''' A change of sender overwrites Cc with the sender address, which satisfies the required Cc
    ''' field by default.
    ''' </summary>
    Private Sub prRemetente_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prRemetente.Changed
        Try
            prCC.Text = prRemetente.Text
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the stored PDF by nroIntDocArmazenado, saves it to the temp folder and lists that
    ''' full path, which AdicionaAnexosEmail later reads. seqOficio is padded to five digits, e.g.
    ''' 42 becomes "00042", followed directly by anoOficio, "-" and the driver name. Longer numbers
    ''' are not truncated.
    ''' </summary>
    Private Sub AdicionaOficioComoAnexo()
        Dim GpnDocumentoArmazenadoRN As ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient = Nothing
        Try
            GpnDocumentoArmazenadoRN = New ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
            gSubSetaDadosSessao(GpnDocumentoArmazenadoRN)

            Dim documentoArmazenadoED As New ZALVORO.GpnDocumentoArmazenadoWS.documentoArmazenadoED
            Dim pdfED As New ZALVORO.GpnDocumentoArmazenadoWS.pdfED

            documentoArmazenadoED.nroIntDocArmazenado = moOficioED.nroIntDocArmazenado
            documentoArmazenadoED.nroIntDocArmazenadoSpecified = True
            Dim nomePDF As String
            pdfED = GpnDocumentoArmazenadoRN.obtemDocumentoArmazenado(documentoArmazenadoED, True)
            nomePDF = "Oficio-DSCC-" & moOficioED.seqOficio.ToString().PadLeft(5, "0"c) & CStr(moOficioED.anoOficio) & "-" & moOficioED.nomeCondutor & ".pdf"

            If Not pdfED Is Nothing Then
                Call ZALVORO.CGpnGen.SalvarArquivo(pdfED.pdfBase64, nomePDF, ZALVORO.CGpnGen.PastaTemp & nomePDF)
                'COPIA ARQUIVO PARA A PASTA TEMP E INSERE O NOME DO ARQUIVO COM O CAMINHO NO CHECK LISTBOX
                clbAnexos.Items.Add(ZALVORO.CGpnGen.PastaTemp & nomePDF)
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(GpnDocumentoArmazenadoRN)
        End Try
    End Sub

    ''' <summary>
    ''' Lists active sectors (indAtivo "S") with default list properties, and the combo displays
    ''' each sector's email field, whose text the OK handler validates as sender.
    ''' </summary>
    Private Sub PopulaComboRemetente()
        Dim oGpnSetorRN As GpnSetorWS.GpnSetorRNImplClient = Nothing
        Try

            oGpnSetorRN = New GpnSetorWS.GpnSetorRNImplClient(GetBind, GetEndpointAddress("GpnSetor"))
            gSubSetaDadosSessao(oGpnSetorRN)
            Dim moSetorED As New GpnSetorWS.setorED
            Dim moPPL As New GpnSetorWS.propriedadesLista
            Dim oLista() As GpnSetorWS.setorED

            moSetorED.indAtivo = "S"

            oLista = oGpnSetorRN.lista(moSetorED, moPPL)

            If Not oLista Is Nothing Then
                prRemetente.AddItem(oLista)
                prRemetente.DisplayMember = "email"
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(oGpnSetorRN)
        End Try
    End Sub

    ''' <summary>
    ''' Checks Para, Remetente, Cc, Assunto and Mensagem in that order, then attachments. It stops
    ''' at the first failure with a warning and returns False, and both email objects are filled in
    ''' parallel. After an exception the function returns the Boolean default, False.
    ''' </summary>
    Private Function ValidaCamposEmail(ByRef emailED As GpnEmailWS.emailED, ByRef emailOficioED As GpnOficioWS.emailED) As Boolean
        'CamposObrigatórios - De; Para; Cc; Assunto; Mensagem
        Dim destinatariosCCValidos As String()
        Dim destinatariosArray As String()
        Dim emailsNaoValidos As Integer
        Dim destinatariosCC As String() 'EMAILS SEPARADOS COM VÍRGULA PARA O CAMPO "CC" DO EMAIL
        Try
            If prPara.Text <> "" Then
                ' Para must hold one address, so any comma or semicolon is rejected.
                If prPara.Text.Contains(",") = True Or prPara.Text.Contains(";") = True Then
                    goGeral.FunGen.Aviso("Só é permitido um endereço de email no campo Para")
                    Return False
                ElseIf ValidaEmail(prPara.Text) Then
                    ' ReDim Preserve on the unassigned array creates a one-element array.
                    ReDim Preserve destinatariosArray(0)
                    destinatariosArray(0) = prPara.Text
                    emailED.destinatarios = destinatariosArray
                    emailOficioED.destinatarios = destinatariosArray
                Else
                    goGeral.FunGen.Aviso("Email Para inválido")
                    Return False
                End If
            Else
                goGeral.FunGen.Aviso("Campo Para é obrigatório")
                Return False
            End If

            If prRemetente.Text <> "" Then
                If prRemetente.Text.Contains(",") = True Or prRemetente.Text.Contains(";") = True Then
                    goGeral.FunGen.Aviso("Só é permitido um endereço de email no campo Remetente")
                    Return False
                ElseIf ValidaEmail(prRemetente.Text) Then
                    emailED.remetente = prRemetente.Text
                    emailOficioED.remetente = prRemetente.Text
                Else
                    goGeral.FunGen.Aviso("Email Remetente inválido")
                    Return False
                End If
            Else
                goGeral.FunGen.Aviso("Campo Remetente é obrigatório")
                Return False
            End If

            If prCC.Text <> "" Then
                If prCC.Text.Contains(",") = True Then
                    destinatariosCC = prCC.Text.Split(","c)
                Else
                    ReDim Preserve destinatariosCC(0)
                    destinatariosCC(0) = prCC.Text
                End If
                If Not destinatariosCC Is Nothing Then
                    For Each email As String In destinatariosCC
                        If ValidaEmail(email.Trim()) = True Then
                            ' emailsNaoValidos counts the addresses accepted so far and serves as
                            ' the next index; the array grows by one per address.
                            ReDim Preserve destinatariosCCValidos(emailsNaoValidos)
                            destinatariosCCValidos(emailsNaoValidos) = email.Trim()
                            emailsNaoValidos += 1
                        Else
                            goGeral.FunGen.Aviso("Email Cc inválido")
                            Return False
                        End If
                    Next
                    emailED.destinatariosCC = destinatariosCCValidos
                    emailOficioED.destinatariosCC = destinatariosCCValidos
                End If
            Else
                goGeral.FunGen.Aviso("Campo Cc é obrigatório")
                Return False
            End If

            If prAssunto.Text <> "" Then
                emailED.assunto = prAssunto.Text
                emailOficioED.assunto = prAssunto.Text
            Else
                goGeral.FunGen.Aviso("Campo Assunto é obrigatório")
                Return False
            End If

            If prCorpo.Text <> "" Then
                emailED.mensagem = prCorpo.Text
                emailOficioED.mensagem = prCorpo.Text
            Else
                goGeral.FunGen.Aviso("Campo Mensagem é obrigatório")
                Return False
            End If

            ' A failure while attaching files blocks the send.
            If clbAnexos.Items.Count > 0 Then
                If Not AdicionaAnexosEmail(emailED, emailOficioED) Then
                    Return False
                End If
            End If

            Return True

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

#End Region

End Class
