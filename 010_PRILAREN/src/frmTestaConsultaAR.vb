' Runs an interactive check of two web services for a process code typed by the user. It lists the
' process's AR records through the postal-information client, then queries the stored-document
' client with each record's formatted sedex value. Progress and errors go to the results box
' through AddResultado, indented by level. The postal client lives for the whole test and is
' closed in the outer Finally, while a document client is opened and closed per record, and the
' user may stop between records.
Imports JalsaRia
Imports ZALVORO
Imports ZALVORO.GpnInformacaoPostalWS
Imports ZALVORO.GpnDocumentoArmazenadoWS

Public Class frmTestaConsultaAR

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtResultados.Text = ""

        ' Prefills a process code so the test can run without typing one.
        prCodProcesso.Text = "201600000444"
    End Sub

    Private Sub btnTestar_Click(sender As System.Object, e As System.EventArgs) Handles btnTestar.Click
        ' Declared before the Try so the outer Finally can reach it even when the failure happens
        ' before it is assigned.
        Dim ws As GpnInformacaoPostalRNImplClient = Nothing
        Try

            txtResultados.Text = ""

            btnTestar.Enabled = False
            Cursor = Cursors.WaitCursor

            ' This early exit restores the button and cursor itself, and the outer Finally still
            ' runs with ws as Nothing.
            If prCodProcesso.Text.Trim = "" Then
                goGeral.FunGen.Aviso("Informe um Processo para o Teste.", prCodProcesso)
                btnTestar.Enabled = True
                Cursor = Cursors.Default
                Exit Sub
            Else
                AddResultado("Iniciando Teste AR")
                AddResultado("Cod. Processo: " & prCodProcesso.Text)
            End If

            ws = New ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnInformacaoPostal"))

            CGpnGen.gSubSetaDadosSessao(ws)

            Dim PrcPen = New GpnInformacaoPostalWS.processoPenalidadeED()
            ' Setting the Specified flag makes the serializer include the code in the request.
            PrcPen.codProcessoPenalidadeSpecified = True
            PrcPen.codProcessoPenalidade = prCodProcesso.Text
            Dim processoPenalidade As ZALVORO.GpnInformacaoPostalWS.processoPenalidadeED = PrcPen

            AddResultado("Testando Chamada GpnInformacaoPostal.listaAR...")
            Dim ListAr As arED() = ws.listaAR(processoPenalidade)

            If Not ListAr Is Nothing AndAlso ListAr.Length > 0 Then

                AddResultado("GpnInformacaoPostal.listaAR retornou com " & ListAr.Length.ToString & " registros.", 1)

                Dim i As Integer = 1
                For Each Ar As arED In ListAr

                    AddResultado(Ar.descricao & " - " & Ar.sedexFormatado & " (" & i.ToString & " / " & ListAr.Length.ToString & ")", 2)

                    AddResultado("Testando Chamada GpnDocumentoArmazenadoWS.listaDocEct...", 2)

                    Dim wsDoc = New ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))

                    CGpnGen.gSubSetaDadosSessao(wsDoc)

                    ' The inner Try keeps one failing document lookup from ending the loop, and
                    ' only a failure is written out.
                    Try
                        Dim Doc = New docEctED()
                        Doc.tipoDoc = 1
                        Doc.documento = Ar.sedexFormatado
                        Dim ListDocEct As docEctED() = wsDoc.listaDocEct(Doc)
                    Catch ex As Exception
                        AddResultado(ex.Message, 2)
                    Finally
                        CGpnGen.FechaCliente(wsDoc)
                    End Try

                    ' The prompt is skipped after the last record, so with 3 records it appears
                    ' only after the first and the second.
                    If i < ListAr.Length Then
                        If MsgBox("Deseja Continuar?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                            Exit For
                        End If
                    End If

                    i += 1
                Next

            Else

                AddResultado("GpnInformacaoPostal.listaAR não retornou registros. - Processo Não Possui AR.", 1)

            End If

            AddResultado("Teste Finalizado!")
            btnTestar.Enabled = True
            Cursor = Cursors.Default

        Catch ex As Exception
            AddResultado(ex.Message)
            btnTestar.Enabled = True
            Cursor = Cursors.Default
        Finally
            CGpnGen.FechaCliente(ws)
        End Try

    End Sub

    Private Sub AddResultado(ByVal Mensagem As String, Optional ByVal iNivel As Integer = 0)
        ' Entries after the first are preceded by a blank line, and each level adds 4 spaces, so
        ' level 2 indents by 8.
        txtResultados.Text = txtResultados.Text & IIf(txtResultados.Text.Trim.Length > 0, vbCrLf & vbCrLf, "") & IIf(iNivel > 0, New String(" ", iNivel * 4), "") & Mensagem
    End Sub

End Class
