''' <summary>
''' Lets the user confirm which listed documents were printed correctly. When OK is clicked, each
''' checked row whose status is not yet OK is sent to the stored-document service as printed, one
''' call per row, and the row's status cell shows progress, success or the error text. A failed row
''' or an empty selection sets the flag that cancels the automatic unload. Rows already OK are
''' skipped when the user clicks OK again. One service client is opened per click and closed
''' afterwards.
''' </summary>
Public Class frmConfirmaImpDoc


    ''' <summary>
    ''' Becomes True once at least one document has been confirmed by the service.
    ''' </summary>
    Private mbOK As Boolean = False

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Function CarregaForm(ByVal lstTipoDocED As List(Of ZALVORO.GpnProcessoPenalidadeWS.tipoDocumentoED)) As Boolean
        Try

            Throw New Exception("Formulário desativado")

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prlDoc_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles prlDoc.BotaoOKClick

        Try

            Dim X As Int32 = 0
            Dim lnrolinha As New List(Of Int32)
            lnrolinha.Clear()

            ' Row numbers of the rows checked in column 0, empty when nothing is checked.
            lnrolinha.AddRange(prlDoc.CheckList(0))

            If lnrolinha.Count > 0 Then

                Dim GpnDocumentoArmazenadoRNClient As ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient
                GpnDocumentoArmazenadoRNClient = New ZALVORO.GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
                Try
                ZALVORO.CGpnGen.gSubSetaDadosSessao(GpnDocumentoArmazenadoRNClient)

                Dim GpnDocumentoArmazenadoED As New ZALVORO.GpnDocumentoArmazenadoWS.documentoArmazenadoED

                For X = 0 To lnrolinha.Count - 1

                    ' Skipping rows already OK means a second click only resends rows that failed
                    ' or were not yet sent.
                    If prlDoc.Item("status", lnrolinha(X)) <> "OK" Then

                        Me.prlDoc.Colunas.Item("status").Visible = True

                        Try

                            prlDoc.Item("status", lnrolinha(X)) = "..."

                            GpnDocumentoArmazenadoED = New ZALVORO.GpnDocumentoArmazenadoWS.documentoArmazenadoED

                            GpnDocumentoArmazenadoED.nroIntDocArmazenado = CType(prlDoc.ItemED(lnrolinha(X)), ZALVORO.GpnProcessoPenalidadeWS.tipoDocumentoED).nroIntDocArmazenado
                            GpnDocumentoArmazenadoED.nroIntDocArmazenadoSpecified = True
                            GpnDocumentoArmazenadoED.indImpresso = "S"
                            GpnDocumentoArmazenadoRNClient.confirmaImpressaoDocumentoArmazenado(GpnDocumentoArmazenadoED)

                            mbOK = True

                            prlDoc.Item("status", lnrolinha(X)) = "OK"

                        Catch ex As Exception
                            prlDoc.Item("status", lnrolinha(X)) = "Erro: " & ex.Message
                            ' A failed row cancels the automatic unload, but the loop goes on with
                            ' the remaining rows.
                            bCancelaUnloadAutomatico = True
                        End Try

                        prlDoc.AjustaColunas()

                    End If

                Next

                Finally
                    ' Closes the client whether the loop finishes or throws.
                    ZALVORO.CGpnGen.FechaCliente(GpnDocumentoArmazenadoRNClient)
                End Try

            Else

                goGeral.FunGen.Aviso("Selecione os documentos que foram impressos corretamente ou clique em Cancelar.")

                bCancelaUnloadAutomatico = True

            End If

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try

    End Sub
End Class
