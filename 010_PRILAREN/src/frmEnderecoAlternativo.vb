' Shows, or creates through a web service, an alternative address linked to a driver, in one of
' two modes. The constructor that takes a record opens a read-only detail view: it looks up the
' driver's name and the stored address, and fills the fields and status. CarregaForm opens the
' insert mode: the user picks a driver through the PRILAREN module's search, and OK validates the
' input, builds a record and sends it to the service. The fields msFuncao, miCodIndiv, mbSalvou
' and mEnderecoAlternativoED carry the mode, the chosen driver and the save result between these
' steps.
Imports System.ServiceModel.Channels
Imports JalsaRia
Imports ZALVORO.GpnEnderecoAlternativoWS

Public Class frmEnderecoAlternativo

    ''' <summary>
    ''' Driver code chosen in the search; 0 means none, which ValidaDados rejects.
    ''' </summary>
    Private miCodIndiv As Integer
    Private msFuncao As String
    ''' <summary>
    ''' Set only after the service's inclui returns a record; CarregaForm reads it once ShowForm has
    ''' returned.
    ''' </summary>
    Private mbSalvou As Boolean
    ''' <summary>
    ''' Record returned by inclui, with the driver name added, handed back by CarregaForm.
    ''' </summary>
    Private mEnderecoAlternativoED As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Detail mode: msFuncao "D" makes the OK handler do nothing, and every input is read-only
    ''' before the data is loaded.
    ''' </summary>
    Public Sub New(ByVal EnderecoED As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        msFuncao = "D"
        Me.Text = "Detalhes Endereço Alternativo"

        prEndereco.ReadOnly = True
        prMunicipio.ReadOnly = True
        prUF.ReadOnly = True
        prCEP.ReadOnly = True
        prJustificativa.ReadOnly = True
        prOkCanc.ReadOnly = True
        CarregaDetalhes(EnderecoED)

    End Sub

    ''' <summary>
    ''' Returns the created record only when the OK handler set mbSalvou; otherwise, or on error, it
    ''' returns Nothing.
    ''' </summary>
    Public Function CarregaForm() As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
        Try
            msFuncao = "I"
            Me.Text = "Incluir Endereço Alternativo"
            mbSalvou = False

            ' A new record has no status yet, so the status row is hidden and its height is
            ' removed from both the frame and the form.
            prFrameDetalhes.Height -= prStatus.Height
            Me.Height -= prStatus.Height
            prStatus.Visible = False

            goGeral.ShowForm(Me, True)

            If mbSalvou Then
                Return mEnderecoAlternativoED
            Else
                Return Nothing
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Makes two service calls, one for the driver name and one for the address. Each *Specified
    ''' flag is set beside its value so the serializer sends it.
    ''' </summary>
    Private Sub CarregaDetalhes(ByVal EnderecoED As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED)
        Try
            Me.Cursor = Cursors.WaitCursor
            txtCondutor.NoBorderReadOnly = True
            btnPesqCondutor.Visible = False

            Dim loCondutorED As ZALVORO.GpnCondutorWS.condutorGpnED = New ZALVORO.GpnCondutorWS.condutorGpnED()
            loCondutorED.tipoConsultaSpecified = True
            loCondutorED.tipoConsulta = ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum.COD_INDIV
            loCondutorED.codIndivSpecified = True
            loCondutorED.codIndiv = EnderecoED.codIndiv

            loCondutorED = ZALVORO.CGpnGen.PesquisaCondutor(loCondutorED, True)

            If Not loCondutorED Is Nothing Then
                txtCondutor.Text = loCondutorED.nome
            End If

            Dim moRN As ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient = _
                New ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEnderecoAlternativo"))
            ' Session data is attached to the client before consulta is called.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(moRN)

            Dim loED As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED

            loED = moRN.consulta(EnderecoED)
            ZALVORO.CGpnGen.FechaCliente(moRN)
            If Not loED Is Nothing Then
                prEndereco.Text = loED.endereco
                prMunicipio.Text = loED.municipio
                prUF.Text = loED.uf
                prCEP.Text = loED.cep
                prJustificativa.Text = loED.txtJustificativa
                ' indAtivo is trimmed, so "S " shows Ativo, while "N" or a blank shows Inativo.
                prStatus.Text = IIf(loED.indAtivo.Trim.Equals("S"), "Ativo", "Inativo")
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored on the error path as well.
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try


    End Sub

    Private Sub btnPesqCondutor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesqCondutor.Click
        Try
            ' The previous choice is cleared first, so a cancelled search leaves no driver
            ' selected.
            miCodIndiv = 0
            txtCondutor.Text = String.Empty

            ' The module is looked up by name and called late-bound through Object.
            Dim loModulo As Object = goGeral.PegaAutoModulo("PRILAREN")
            If Not loModulo Is Nothing Then
                Dim lp As Object = loModulo.CEspecifica
                Dim loCondutorED As ZALVORO.GpnCondutorWS.condutorGpnED = lp.fSHOWPesquisaCondutor(True)

                If Not loCondutorED Is Nothing Then
                    txtCondutor.Text = loCondutorED.nome
                    miCodIndiv = loCondutorED.codIndiv
                End If
            Else
                goGeral.FunGen.Aviso("Módulo PRILAREN não carregado!", Nothing)
            End If

        Catch Ex As Exception
            CFunGen.TrataErro(Ex)
        End Try

    End Sub

    Private Sub prOkCanc_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOkCanc.OKClick
        Try
            ' Only insert mode saves; in detail mode OK has no effect.
            If msFuncao = "I" Then
                If ValidaDados() Then
                    Dim moRN As ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient = _
                        New ZALVORO.GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEnderecoAlternativo"))
                    ZALVORO.CGpnGen.gSubSetaDadosSessao(moRN)

                    ' ValidaDados has already ensured the CEP is exactly 8 digits before
                    ' PreencheED converts it.
                    Dim loNovoED As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED = PreencheED()
                    ' When PreencheED fails it returns Nothing, and inclui is skipped.
                    If Not loNovoED Is Nothing Then mEnderecoAlternativoED = moRN.inclui(loNovoED)
                    ZALVORO.CGpnGen.FechaCliente(moRN)

                    If Not mEnderecoAlternativoED Is Nothing Then
                        goGeral.FunGen.Aviso("Endereço Alternativo incluído com sucesso.", Nothing)
                        mbSalvou = True
                        ' The driver name is copied from the text box, so the returned record
                        ' carries the name shown on screen.
                        mEnderecoAlternativoED.nome = txtCondutor.Text.Trim
                        Me.Close()
                    End If
                End If
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub

    Private Function PreencheED() As ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED
        Try
            Dim ed As New ZALVORO.GpnEnderecoAlternativoWS.enderecoAlternativoED()
            ed.codIndiv = miCodIndiv
            ed.codIndivSpecified = True
            ed.endereco = prEndereco.Text.Trim
            ed.municipio = prMunicipio.Text.Trim
            ed.uf = prUF.Text.Trim
            ' The CEP is stored as an integer, so a leading zero is lost: "01310100" becomes
            ' 1310100.
            ed.cep = CInt(prCEP.Text.Trim)
            ed.cepSpecified = True
            ed.txtJustificativa = prJustificativa.Text.Trim

            Return ed

        Catch ex As Exception
            CFunGen.TrataErro(ex)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Checks the fields in a fixed order and warns only about the first failure, passing the
    ''' control that needs fixing.
    ''' </summary>
    Private Function ValidaDados() As Boolean
        Try
            If miCodIndiv <= 0 Then
                goGeral.FunGen.Aviso("Condutor deve ser selecionado.", btnPesqCondutor)
            ElseIf prEndereco.Text.Trim.Equals(String.Empty) Then
                goGeral.FunGen.Aviso("Endereço deve ser informado.", prEndereco)
            ElseIf prMunicipio.Text.Trim.Equals(String.Empty) Then
                goGeral.FunGen.Aviso("Município deve ser informado.", prMunicipio)
            ElseIf prUF.Text.Trim.Equals(String.Empty) Then
                goGeral.FunGen.Aviso("UF deve ser informada.", prUF)
            ElseIf prCEP.Text.Trim.Equals(String.Empty) Then
                goGeral.FunGen.Aviso("CEP deve ser informado.", prCEP)
            ElseIf Not prCEP.Text.Trim Like "########" Then
                goGeral.FunGen.Aviso("CEP inválido.", prCEP)
            ElseIf prJustificativa.Text.Trim.Length < 8 Then
                goGeral.FunGen.Aviso("Justificativa deve ser informada.", prJustificativa)
            Else
                Return True
            End If
            Return False

        Catch ex As Exception
            CFunGen.TrataErro(ex)
            Return False
        End Try

    End Function

End Class
