' Queries a web service for CNH records that match the filter fields and shows them in the
' dgCNHsCofre grid, one page of iQtdReg rows per request. The locate button calls Localiza(False)
' to start again at the first record. The grid's 'more' button calls Localiza(True) to continue
' from iPrimeiroReg, which moves forward only after a full page comes back. For selected rows,
' nroRequerimento is passed to the late-bound moGpdReq object, either to show details or to
' forward them. Editing any filter field clears the grid, and the menu items stay disabled until
' the grid reports a selected item.
Imports ZALVORO
Imports JalsaRia.CFunGen

Public Class frmCNHCofreLista
    Private moGpdReq As Object 'objeto windowsl com as dll's do Controle de requerimentos
    ''' <summary>
    ''' Page size, sent as qtdeReg and also compared with the returned count to decide whether
    ''' another page may exist.
    ''' </summary>
    Private iQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page to request. Localiza(False) resets it to 0, and it moves forward by
    ''' iQtdReg only after a full page.
    ''' </summary>
    Private iPrimeiroReg As Integer

    Public Sub New()
        'esta chamada é solicitada pelo Windows Form Designer.
        InitializeComponent()

        moGpdReq = Modulo.goGpdReq
        Me.txtCliente.Text = PRInfraStr.Servidor.FunServ.getMTM.Cliente
        Me.txtSetor.Text = PRInfraStr.Servidor.FunServ.getMTM.Setor
        ' When TeltalixLogado is false, the client and sector filters stay fixed to the session
        ' values.
        If Not PRInfraStr.Servidor.FunServ.getMTM.TeltalixLogado Then
            Me.txtCliente.ReadOnly = True
            Me.txtSetor.ReadOnly = True
        End If
        'inicializa outros items iniciados
        Me.dgCNHsCofre.ItemMenu("btnRequerimento").Enabled = False
        Me.dgCNHsCofre.ItemMenu("btnEncaminhar").Enabled = False
    End Sub

#Region "CRUD"
    Private Sub Localiza(ByVal bMais As Boolean)
        Using oSrv As New ZALVORO.HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("HabRecRecolhimentoCnh"))
            CGpnGen.gSubSetaDadosSessao(oSrv)
            Dim oED As New ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED
            Dim oProp As New ZALVORO.HabRecRecolhimentoCnhWS.propListaED
            ' A new search starts at the first record; a 'more' request keeps the offset left by
            ' the previous page.
            If bMais = False Then
                iPrimeiroReg = 0
            End If
            oProp.qtdeReg = iQtdReg
            ' Each *Specified flag must be set, or the value-type field is not sent to the
            ' service.
            oProp.qtdeRegSpecified = True
            oProp.regInicial = iPrimeiroReg
            oProp.regInicialSpecified = True
            oED.clientePosse = Me.txtCliente.Text
            oED.setorPosse = Me.txtSetor.Text
            ' The damaged-CNH filter is always sent: "1" when checked, "2" otherwise.
            If Me.chkDanificada.Checked = True Then
                oED.indCnhDanificada = "1"
            Else
                oED.indCnhDanificada = "2"
            End If
            If Me.prNroForm.Text <> System.String.Empty Then
                ' Long.Parse throws on non-numeric or overflowing text. The exception reaches the
                ' calling event handler, which passes it to TrataErro.
                oED.cnhNroForm = Long.Parse(Me.prNroForm.Text)
                oED.cnhNroFormSpecified = True
            End If
            If Me.prNroCNH.Text <> System.String.Empty Then
                oED.cnhNumero = Long.Parse(Me.prNroCNH.Text)
                oED.cnhNumeroSpecified = True
            End If
            ' The validity and expiry filters are sent only when neither a form number nor a CNH
            ' number was typed, so a number search ignores both checkboxes. A checked chk2Via
            ' sends cnhValida = False.
            If oED.cnhNroFormSpecified = False And oED.cnhNumeroSpecified = False Then
                oED.cnhValida = Not Me.chk2Via.Checked
                oED.cnhValidaSpecified = True
                oED.cnhVencida = Me.chkVencida.Checked
                oED.cnhVencidaSpecified = True
            End If
            oED.propListaED = oProp

            '/*Chamada único ponto de acesso no servidor*/
            Dim oCol() As ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED = oSrv.consultaCnhCofre(oED)

            ' A Nothing result and an empty array are handled alike: a notice is shown and the
            ' 'more' button is disabled.
            If oCol Is Nothing = False Then
                If oCol.Length > 0 Then
                    Me.dgCNHsCofre.AddElemento(oCol, True)
                    Me.dgCNHsCofre.AjustaColunas()
                    ' A full page means more rows may exist. Example: with 100 matches, the first
                    ' two requests return 50 each and the offset moves 0→50→100. A third 'more'
                    ' returns empty and shows the notice.
                    If iQtdReg = oCol.Length Then
                        Me.dgCNHsCofre.BotaoRodapeEnable = True
                        iPrimeiroReg = iPrimeiroReg + iQtdReg
                    Else
                        Me.dgCNHsCofre.BotaoRodapeEnable = False
                    End If
                Else
                    Call FunGen.Aviso("Nenhuma CNH se encontra no cofre.")
                    Me.dgCNHsCofre.BotaoRodapeEnable = False
                End If
            Else
                Call FunGen.Aviso("Nenhuma CNH se encontra no cofre.")
                Me.dgCNHsCofre.BotaoRodapeEnable = False
            End If
        End Using
    End Sub

    Private Sub Encaminha()
        Try
            Dim iCont As Integer
            Dim oED As ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED
            ' A single selected row is forwarded with Encaminhar2. Several rows are wrapped in a
            ' Collection and sent in one batch, and the form closes only if the batch call returns
            ' True.
            If Me.dgCNHsCofre.LinhasSelecionadas.Count > 0 Then
                If Me.dgCNHsCofre.LinhasSelecionadas.Count = 1 Then
                    oED = CType(Me.dgCNHsCofre.ItemEDSelecionado, ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED)
                    Me.moGpdReq.Encaminhar2(oED.nroRequerimento)
                Else
                    Dim oCol As New Microsoft.VisualBasic.Collection
                    Dim oMtaReq As Object = Nothing
                    For iCont = 0 To Me.dgCNHsCofre.LinhasSelecionadas.Count - 1
                        ' A new object is created on each pass so that every collection entry
                        ' keeps its own nroReq.
                        oMtaReq = CreateObject("PRGPDLIB.REQUERIMENTOED")
                        oED = CType(Me.dgCNHsCofre.ItemED(Me.dgCNHsCofre.LinhasSelecionadas.Item(iCont).Index), ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED)
                        oMtaReq.nroReq = oED.nroRequerimento
                        oCol.Add(oMtaReq)
                        oMtaReq = Nothing
                    Next
                    If oCol.Count > 0 Then
                        If Me.moGpdReq.EncaminharEmLoteListaGpn(0, oCol) Then Me.Close()
                    End If
                End If
            Else
                Call FunGen.Aviso("Nenhuma CNH selecionada.")
            End If
        Catch ex As Exception
            ' Rewrapped with the original message and inner exception. The menu handler then
            ' reports it through TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub Requerimento()
        Try
            ' Works on the single item the grid reports as selected, even if several rows are
            ' highlighted.
            If Me.dgCNHsCofre.ItemEDSelecionado Is Nothing = False Then
                Dim oED As ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED = CType(Me.dgCNHsCofre.ItemEDSelecionado, ZALVORO.HabRecRecolhimentoCnhWS.recCnhCofreED)
                Me.moGpdReq.Detalhes(oED.nroRequerimento)
            Else
                Call FunGen.Aviso("Nenhuma CNH selecionada.")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "Controle Lista"
    Private Sub LimpaLista()
        Try
            ' The grid is cleared only when it holds items.
            If Me.dgCNHsCofre.ContaItens > 0 Then
                Me.dgCNHsCofre.LimpaLista()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Lista"

    ''' <summary>
    ''' Continues paging from the offset left by the last full page.
    ''' </summary>
    Private Sub dgCNHsCofre_BotaoMaisClick() Handles dgCNHsCofre.BotaoMaisClick
        Try
            Localiza(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dgCNHsCofre_ItemMenuClicado(ByRef sToolName As String) Handles dgCNHsCofre.MenuClick
        Try
            Select Case sToolName
                Case "btnRequerimento"
                    Call Requerimento()
                Case "btnEncaminhar"
                    Call Encaminha()
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dgCNHsCofre_HabilitaItensMenuLista() Handles dgCNHsCofre.HabilitaItensMenuLista
        Try
            Dim bHabilita As Boolean
            ' Both menu items are enabled exactly when a selected item exists.
            bHabilita = Me.dgCNHsCofre.ItemEDSelecionado Is Nothing = False
            Me.dgCNHsCofre.ItemMenu("btnRequerimento").Enabled = bHabilita
            Me.dgCNHsCofre.ItemMenu("btnEncaminhar").Enabled = bHabilita
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A fresh search resets paging to the first record.
    ''' </summary>
    Private Sub dgCNHsCofre_BotaoLocalizarEnvia() Handles dgCNHsCofre.BotaoLocalizarEnvia
        Try
            Localiza(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the grid so the rows shown do not outlive the filters that produced them. The offset
    ''' itself is reset only by the next Localiza(False).
    ''' </summary>
    Private Sub txtCliente_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCliente.TextChanged
        Try
            LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub txtSetor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSetor.TextChanged
        Try
            LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the grid even though this checkbox is ignored when a form or CNH number is filled in.
    ''' </summary>
    Private Sub chkVencida_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVencida.CheckedChanged
        Try
            LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub chk2Via_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2Via.CheckedChanged
        Try
            LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A number typed here disables the validity and expiry filters on the next search, so the grid
    ''' is cleared.
    ''' </summary>
    Private Sub prNroForm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prNroForm.TextChanged
        Try
            LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub prNroCNH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prNroCNH.TextChanged
        Try
            LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
