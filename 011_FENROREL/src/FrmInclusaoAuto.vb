' Shows a list of autos in a grid and registers them with the SitTalonarioWS service, either in
' one batch or one at a time, writing each outcome back into that auto's grid row. The caller
' builds the form with a screen type and the list, then calls CarregaForm to fill the grid and
' show it. The "mnuPRLObjIniciar" menu item starts bgwInclusao, which runs through the list in
' order. ProgressChanged moves the bar and label, and RunWorkerCompleted unlocks the grid. The
' grid's "indAviso" column carries each row's state, and that state decides which row menu items
' are enabled.
Option Explicit On

Public Class FrmInclusaoAuto

    ''' <summary>
    ''' The screen type chooses the window title and which service call the batch makes: incluiAuto
    ''' for AutoConsistente, incluiAutoAnulado otherwise.
    ''' </summary>
    Enum TipoTela
        AutoConsistente = 1
        AutoAnulado = 2
    End Enum

    ''' <summary>
    ''' Index i of this list matches grid row i, because CarregaForm loads the grid from it in
    ''' order; DoWork and ProgressChanged both depend on that match.
    ''' </summary>
    Private mListaAuto As List(Of SitTalonarioWS.autoED)
    Private mTipoTela As TipoTela
    ''' <summary>
    ''' In an AutoAnulado batch, this supplies the same annulment motive code and text for every
    ''' auto.
    ''' </summary>
    Private mAutoPesqED As SitTalonarioWS.autoPesqED

    ''' <summary>
    ''' This overload leaves mAutoPesqED as Nothing, so the annulled branch of DoWork fails for each
    ''' item and each row is marked "errado" with the exception message.
    ''' </summary>
    Public Sub New(ByVal tpTela As TipoTela, ByVal lista As List(Of SitTalonarioWS.autoED))
        Me.New(tpTela, lista, Nothing)
    End Sub

    Public Sub New(ByVal tpTela As TipoTela, ByVal lista As List(Of SitTalonarioWS.autoED), ByVal autoPesqEd As SitTalonarioWS.autoPesqED)
        InitializeComponent()

        Try


            mTipoTela = tpTela
            mListaAuto = lista
            mAutoPesqED = autoPesqEd



            ' BackgroundWorker.ReportProgress raises InvalidOperationException unless this flag is
            ' set.
            bgwInclusao.WorkerReportsProgress = True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Public Sub CarregaForm()
        Try

            ' Selection stays disabled while the grid is refilled and is turned back on once
            ' loading ends.
            dtgAutos.SelecaoDesabilitada = True

            dtgAutos.LimpaLista()
            dtgAutos.AddElemento(mListaAuto.ToArray, True)

            prgInclusao.Style = ProgressBarStyle.Blocks
            prgInclusao.Minimum = 0
            prgInclusao.Value = 0
            ' With 3 autos the maximum is 400, and each report sets (i + 1) * 100, so after the
            ' last item the bar reads 300 until RunWorkerCompleted fills it.
            prgInclusao.Maximum = (mListaAuto.Count + 1) * 100 'Feito isto para contornar um BUG do GRD que parece a cada 4min estourar um erro de Null no porsentagem do SelecionarLinha()
            prgInclusao.Step = 1
            prValidandoLabel.Text = String.Empty

            dtgAutos.SelecaoDesabilitada = False

            If mTipoTela = TipoTela.AutoConsistente Then
                Me.Text = "Inclusão de AIT Consistente"
            Else
                Me.Text = "Inclusão de AIT Anulado"
            End If


            JalsaRia.CFunGen.ShowForm(Me, True)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub dtgAutos_HabilitaItensMenuLista() Handles dtgAutos.HabilitaItensMenuLista
        Try
            ' The menu items are recomputed on every call. Both row actions start disabled and are
            ' enabled only on the consistent screen, based on the row's indAviso.
            Dim temLinhaSelecionada As Boolean = dtgAutos.ItemEDSelecionado IsNot Nothing

            dtgAutos.ItemMenu("btnDetalhes").Enabled = temLinhaSelecionada

            dtgAutos.ItemMenu("mnuPRLObjAutorizarConsistente").Enabled = False
            dtgAutos.ItemMenu("mnuPRLObjAnular").Enabled = False

            If mTipoTela = TipoTela.AutoConsistente Then
                If temLinhaSelecionada Then
                    ' indAviso "1" (also written after an error) allows only annulment, and "2"
                    ' allows both actions. Any other value, such as "99" for an auto already
                    ' included, leaves both disabled.
                    Dim indAviso As String = dtgAutos.Item("indAviso", dtgAutos.LinhaSelecionada())
                    If indAviso = "1" Then
                        dtgAutos.ItemMenu("mnuPRLObjAutorizarConsistente").Enabled = False
                        dtgAutos.ItemMenu("mnuPRLObjAnular").Enabled = True
                    ElseIf indAviso = "2" Then
                        dtgAutos.ItemMenu("mnuPRLObjAutorizarConsistente").Enabled = True
                        dtgAutos.ItemMenu("mnuPRLObjAnular").Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgAutos_ItemMenuClicado(ByRef sToolName As String) Handles dtgAutos.MenuClick
        Try

            Select Case sToolName
                Case "btnDetalhes"
                    Dim Auto As SitTalonarioWS.autoED = CType(dtgAutos.ItemEDSelecionado, SitTalonarioWS.autoED)
                    ' Rows marked "99" are already included, so their details come from goSitInf
                    ' using codOat and nsuAinfr instead of FrmAutoDetalhes.
                    If dtgAutos.Item("indAviso", dtgAutos.LinhaSelecionada) <> "99" Then
                        Dim altSituacao As FrmAutoDetalhes = New FrmAutoDetalhes(CInt(Auto.nroIntAuto))
                        JalsaRia.CFunGen.ShowForm(altSituacao, False)
                    Else
                        goSitInf.CarregaAutoDetalhes(Auto.codOat.ToString, Auto.nsuAinfr.ToString, True)
                    End If

                Case "mnuPRLObjIniciar"

                    dtgAutos.SelecaoDesabilitada = True
                    prValidandoLabel.Visible = True
                    ' The whole list is passed as the worker argument, and the grid stays locked
                    ' until RunWorkerCompleted.
                    bgwInclusao.RunWorkerAsync(mListaAuto)

                Case "mnuPRLObjAutorizarConsistente"
                    Dim Auto As SitTalonarioWS.autoED = CType(dtgAutos.ItemEDSelecionado, SitTalonarioWS.autoED)
                    If MsgBox(String.Format("O auto {0} será incluído consistente. Confirma?", Auto.nsuAinfr), MsgBoxStyle.YesNo, "Inclusão de AIT") = MsgBoxResult.Yes Then
                        Dim autoPesq As New SitTalonarioWS.autoPesqED
                        autoPesq.nroIntAuto = Auto.nroIntAuto
                        autoPesq.nroIntAutoSpecified = True
                        autoPesq.respAviso = 1 '1-SIM 2-NAO
                        autoPesq.respAvisoSpecified = True
                        Dim ws As SitTalonarioWS.TalonarioSoapClient = CType(gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)
                        autoPesq = ws.incluiAuto(autoPesq)


                        ' A response without indAviso means success. A response with it becomes a
                        ' warning carrying its message and motive code, and Nothing marks the row
                        ' as an error with indAviso "1" so it can still be annulled.
                        If autoPesq IsNot Nothing Then
                            If Not autoPesq.indAvisoSpecified Then
                                dtgAutos.set_ListItemTag(dtgAutos.LinhaSelecionada, 0, "certo")
                                dtgAutos.Item("resultado", dtgAutos.LinhaSelecionada) = "Auto incluído com sucesso."
                                dtgAutos.Item("indAviso", dtgAutos.LinhaSelecionada) = "99"
                            Else
                                dtgAutos.set_ListItemTag(dtgAutos.LinhaSelecionada, 0, "alerta")
                                dtgAutos.Item("resultado", dtgAutos.LinhaSelecionada) = autoPesq.msgAviso.Trim
                                dtgAutos.Item("indAviso", dtgAutos.LinhaSelecionada) = CStr(autoPesq.indAviso)
                                dtgAutos.Item("motivoAnu", dtgAutos.LinhaSelecionada) = CStr(autoPesq.codMotivoAnu)
                            End If
                        Else
                            dtgAutos.set_ListItemTag(dtgAutos.LinhaSelecionada, 0, "errado")
                            dtgAutos.Item("indAviso", dtgAutos.LinhaSelecionada) = "1"
                            dtgAutos.Item("resultado", dtgAutos.LinhaSelecionada) = "Erro ao incluir o Auto."
                        End If

                        dtgAutos.SelecionarLinha(dtgAutos.LinhaSelecionada)
                        dtgAutos.Refresh()
                    End If

                Case "mnuPRLObjAnular"
                    Dim Auto As SitTalonarioWS.autoED = CType(dtgAutos.ItemEDSelecionado, SitTalonarioWS.autoED)

                    ' An empty motivoAnu cell gives motive 0. A non-numeric value throws in
                    ' Int16.Parse, and TrataErro below reports it.
                    Dim codMotivoAnu As Int16 = 0
                    If dtgAutos.Item("motivoAnu", dtgAutos.LinhaSelecionada) <> "" Then
                        codMotivoAnu = Int16.Parse(dtgAutos.Item("motivoAnu", dtgAutos.LinhaSelecionada))
                    End If

                    Dim frmAnulado As New FrmInclusaoAutoAnulado(FrmInclusaoAutoAnulado.TipoTela.Individual, Auto, codMotivoAnu)
                    ' The row is updated only when the annulment dialog returns OK; a cancelled
                    ' dialog leaves it unchanged.
                    If frmAnulado.CarregaForm() = Windows.Forms.DialogResult.OK Then
                        dtgAutos.set_ListItemTag(dtgAutos.LinhaSelecionada, 0, "certo")
                        dtgAutos.Item("resultado", dtgAutos.LinhaSelecionada) = "Auto incluído como anulado."
                        dtgAutos.Item("indAviso", dtgAutos.LinhaSelecionada) = "99"

                        dtgAutos.SelecionarLinha(dtgAutos.LinhaSelecionada)
                        dtgAutos.Refresh()
                    End If
            End Select

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A single service client is created for the whole batch, and each auto gets a fresh request
    ''' keyed only by nroIntAuto.
    ''' </summary>
    Private Sub bgwInclusao_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwInclusao.DoWork
        Dim ws As SitTalonarioWS.TalonarioSoapClient = CType(gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)

        Dim autoPesq As SitTalonarioWS.autoPesqED

        Dim listaAuto As List(Of SitTalonarioWS.autoED) = CType(e.Argument, List(Of SitTalonarioWS.autoED))

        For i As Integer = 0 To listaAuto.Count - 1

            ' Progress is reported before the service call, so e.ProgressPercentage holds the
            ' index of the item about to be sent, not a percentage.
            bgwInclusao.ReportProgress(i)

            autoPesq = New SitTalonarioWS.autoPesqED
            autoPesq.nroIntAuto = listaAuto.Item(i).nroIntAuto 'Seta a chave 
            autoPesq.nroIntAutoSpecified = True
            Try
                If mTipoTela = TipoTela.AutoConsistente Then

                    autoPesq = ws.incluiAuto(autoPesq)

                Else

                    autoPesq.codMotivoAnu = mAutoPesqED.codMotivoAnu
                    autoPesq.codMotivoAnuSpecified = True

                    autoPesq.txtMotivo = mAutoPesqED.txtMotivo
                    ' The return value of this call is not assigned to autoPesq, so the checks
                    ' below test the request built here.
                    ws.incluiAutoAnulado(autoPesq)

                End If


                ' The outcome mapping here is the same as the single-auto authorization, except
                ' that a success also clears motivoAnu.
                If autoPesq IsNot Nothing Then
                    If Not autoPesq.indAvisoSpecified Then
                        dtgAutos.set_ListItemTag(i, 0, "certo")
                        dtgAutos.Item("resultado", i) = "Auto incluído com sucesso."
                        dtgAutos.Item("indAviso", i) = "99"
                        dtgAutos.Item("motivoAnu", i) = ""
                    Else
                        dtgAutos.set_ListItemTag(i, 0, "alerta")
                        dtgAutos.Item("resultado", i) = autoPesq.msgAviso.Trim
                        dtgAutos.Item("indAviso", i) = CStr(autoPesq.indAviso)
                        dtgAutos.Item("motivoAnu", i) = CStr(autoPesq.codMotivoAnu)
                    End If
                Else
                    dtgAutos.set_ListItemTag(i, 0, "errado")
                    dtgAutos.Item("indAviso", i) = "1"
                    dtgAutos.Item("resultado", i) = "Erro ao incluir o Auto."
                End If

            Catch ex As Exception

                ' Catching per item limits a thrown service error to that row, and the loop goes
                ' on with the next auto.
                dtgAutos.set_ListItemTag(i, 0, "errado")
                dtgAutos.Item("indAviso", i) = "1"
                dtgAutos.Item("resultado", i) = ex.Message.Trim
            End Try

            dtgAutos.SelecionarLinha(i)
            dtgAutos.ResumeLayout()
            ' Each item waits half a second, so ten autos take at least five seconds beyond the
            ' service time.
            System.Threading.Thread.Sleep(500)
        Next

    End Sub

    Private Sub bgwInclusao_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwInclusao.ProgressChanged
        ' The label shows the nsuAinfr of the auto found by the reported index.
        prValidandoLabel.Text = String.Format("Incluído Auto: {0}", mListaAuto(e.ProgressPercentage).nsuAinfr)
        prgInclusao.Value = (e.ProgressPercentage + 1) * 100
        ' The next row is highlighted only while one exists, so the last report does not select
        ' past the end of the grid.
        If e.ProgressPercentage + 1 < dtgAutos.ContaItens() Then
            dtgAutos.SelecionarLinha(e.ProgressPercentage + 1)
        End If
    End Sub

    Private Sub bgwInclusao_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwInclusao.RunWorkerCompleted
        'Tratamento após a execução da BACKGROUND
        prgInclusao.Value = prgInclusao.Maximum
        ' After the batch, the start item is disabled, so the list can be processed only once per
        ' form instance.
        dtgAutos.SelecaoDesabilitada = False

        dtgAutos.SelecionarLinha(0)

        prValidandoLabel.Text = "Inclusão Completa."


        dtgAutos.ItemMenu("mnuPRLObjIniciar").Enabled = False

        dtgAutos.AjustaColunas()
    End Sub


End Class
