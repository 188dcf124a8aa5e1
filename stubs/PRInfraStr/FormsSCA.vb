' Stand-ins for PRInfraStr.Util.Forms.SCA.FrmEquipto and FrmLocalizarEquipto (the PRInfraStr
' framework is not in this tree): the SCA system's device form and device search, the base forms of
' 011_FENROREL's FrmEquiptoTem and FrmLocalizarEquiptoTEM. They read and write the devices through
' the SCA service (ScaEquiptoWS, system "sca-jboss").
Imports PRInfraStr.Servidor
Imports PRInfraStr.Servidor.Webservices.ScaEquiptoWS

Namespace Util.Forms

    ''' <summary>
    ''' How a search form picks: one item, or several.
    ''' </summary>
    Public Enum TipoSelecao
        Unica
        Multipla
    End Enum

End Namespace

Namespace Util.Forms.SCA

    ''' <summary>
    ''' One device: shown, created or changed according to the kind of screen.
    ''' </summary>
    Public Class FrmEquipto
        Inherits Form

        Public Enum TipoTela
            Inclusao
            Alteracao
            Consulta
            Detalhes
            Exclusao
        End Enum

        Protected moTipoTela As TipoTela
        Protected moEquip As equiptoED
        Protected WithEvents tabControlEquipto As New TabControl With {.Dock = DockStyle.Fill}
        Protected tabEquipto As New TabPage("Equipamento") With {.Name = "tabEquipto"}
        Protected txtDescricao As New JalsaRia.prTextBox With {.Name = "txtDescricao", .LabelText = "Descrição:", .LeftControl = 70}
        Protected txtIMEI As New JalsaRia.prTextBox With {.Name = "txtIMEI", .LabelText = "IMEI:", .LeftControl = 70}
        Protected txtModelo As New JalsaRia.prTextBox With {.Name = "txtModelo", .LabelText = "Modelo:", .LeftControl = 70}
        Protected txtCliente As New JalsaRia.prTextBox With {.Name = "txtCliente", .LabelText = "Cliente:", .LeftControl = 70}
        Protected cmbTipo As New JalsaRia.prCombo With {.Name = "cmbTipo", .LabelText = "Tipo:", .LeftControl = 70}
        Protected WithEvents prOkCancelar As New JalsaRia.prOkCancelarAjuda With {.Dock = DockStyle.Bottom}

        Public Sub New()
            Me.New(TipoTela.Consulta, 0)
        End Sub

        ''' <summary>
        ''' A device of code nroIntEquipto (0 for a new one) is read from the service.
        ''' </summary>
        Public Sub New(ByVal tipoTela As TipoTela, ByVal nroIntEquipto As Integer)
            moTipoTela = tipoTela
            Text = "Equipamento"
            ClientSize = New Size(600, 300)
            Dim iTop As Integer = 10
            For Each oCampo As Control In New Control() {txtDescricao, txtIMEI, txtModelo, txtCliente, cmbTipo}
                oCampo.SetBounds(10, iTop, 540, 20)
                tabEquipto.Controls.Add(oCampo)
                iTop += 28
            Next
            tabControlEquipto.TabPages.Add(tabEquipto)
            Controls.Add(tabControlEquipto)
            Controls.Add(prOkCancelar)
            If nroIntEquipto <> 0 AndAlso Not DesignMode Then
                moEquip = Servico().consultaSimples(New equiptoED With {.nroIntEquip = nroIntEquipto, .nroIntEquipSpecified = True})
            End If
            If moEquip Is Nothing Then moEquip = New equiptoED With {.ativo = 1, .ativoSpecified = True}
        End Sub

        Private Function Servico() As EquiptoSoapClient
            Return CType(FunServ.CreateObjWebService(GetType(EquiptoSoapClient), "sca-jboss", False), EquiptoSoapClient)
        End Function

        ''' <summary>
        ''' Fills the fields from the device; only an inclusion or a change lets them be edited.
        ''' </summary>
        Protected Overridable Sub MontaTela()
            Dim bEdita As Boolean = (moTipoTela = TipoTela.Inclusao Or moTipoTela = TipoTela.Alteracao)
            txtDescricao.Text = moEquip.descricao & ""
            txtIMEI.Text = moEquip.imei & ""
            txtModelo.Text = moEquip.modelo & ""
            txtCliente.Text = moEquip.cliente & ""
            cmbTipo.Clear()
            If Not String.IsNullOrEmpty(moEquip.descrTipo) Then cmbTipo.AddItem(moEquip.descrTipo, -1)
            If cmbTipo.ListCount > 0 Then cmbTipo.SelectedIndex = 0
            For Each oCampo As Object In New Object() {txtDescricao, txtIMEI, txtModelo, txtCliente, cmbTipo}
                oCampo.ReadOnly = Not bEdita
            Next
            prOkCancelar.OKText = If(bEdita, "OK", "Fechar")
        End Sub

        ''' <summary>
        ''' Shows the form as a dialog; OK of an inclusion or a change saves the device first.
        ''' </summary>
        Public Function CarregaForm() As DialogResult
            Return ShowDialog()
        End Function

        Private Sub prOkCancelar_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOkCancelar.OKClick
            Try
                If moTipoTela = TipoTela.Inclusao Or moTipoTela = TipoTela.Alteracao Then
                    moEquip.descricao = txtDescricao.Text
                    moEquip.imei = txtIMEI.Text
                    moEquip.modelo = txtModelo.Text
                    moEquip.cliente = txtCliente.Text
                    If moTipoTela = TipoTela.Inclusao Then
                        moEquip = Servico().inclui(moEquip)
                    Else
                        Servico().altera(moEquip)
                    End If
                End If
                DialogResult = DialogResult.OK
            Catch ex As Exception
                JalsaRia.CFunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub prOkCancelar_CancelarClick(ByRef bCancelarFechamento As Boolean) Handles prOkCancelar.CancelarClick
            DialogResult = DialogResult.Cancel
        End Sub

    End Class

    ''' <summary>
    ''' Search of devices by description, IMEI, client and type, active ones unless chkInativos.
    ''' </summary>
    Public Class FrmLocalizarEquipto
        Inherits Form

        Private Const miQtdReg As Integer = 50
        Protected WithEvents dtgEquiptos As New JalsaRia.prLista With {.Name = "dtgEquiptos", .Dock = DockStyle.Fill, .BotoesLaterais = True}
        Protected txtDescricao As New JalsaRia.prTextBox With {.Name = "txtDescricao", .LabelText = "Descrição:", .LeftControl = 70}
        Protected txtIMEI As New JalsaRia.prTextBox With {.Name = "txtIMEI", .LabelText = "IMEI:", .LeftControl = 70}
        Protected txtCliente As New JalsaRia.prTextBox With {.Name = "txtCliente", .LabelText = "Cliente:", .LeftControl = 70}
        Protected cmbTipoConsulta As New JalsaRia.prCombo With {.Name = "cmbTipoConsulta", .LabelText = "Tipo:", .LeftControl = 70, .DropDownStyle = ComboBoxStyle.DropDown}
        Protected chkInativos As New CheckBox With {.Name = "chkInativos", .Text = "Inativos"}

        Public Sub New()
            Text = "Equipamentos"
            ClientSize = New Size(628, 382)
            Dim iTop As Integer = 20
            For Each oCampo As Control In Campos()
                oCampo.SetBounds(19, iTop, 300, 20)
                dtgEquiptos.Controls.Add(oCampo)
                iTop += 23
            Next
            For Each sColuna As String() In {New String() {"descricao", "Descrição"}, New String() {"imei", "IMEI"}, New String() {"modelo", "Modelo"}, New String() {"cliente", "Cliente"}, New String() {"descrTipo", "Tipo"}}
                dtgEquiptos.Colunas.Add(New JalsaRia.ColunaED With {.Name = sColuna(0), .DataPropertyName = sColuna(0), .HeaderText = sColuna(1), .Width = 110, .Visible = True})
            Next
            dtgEquiptos.AlturaCriterio = iTop + 10
            dtgEquiptos.TemCriterios = True
            dtgEquiptos.BotaoLocalizarVisible = True
            dtgEquiptos.BotaoRodapeVisible = True
            dtgEquiptos.BotaoNovoVisible = True
            dtgEquiptos.BotaoEditarVisible = True
            dtgEquiptos.BotaoDetalhesVisible = True
            dtgEquiptos.BotaoNovoTitulo = "Novo..."
            dtgEquiptos.BotaoEditarTitulo = "Editar..."
            dtgEquiptos.BotaoDetalhesTitulo = "Detalhes..."
            dtgEquiptos.BotaoOkTitulo = "OK"
            dtgEquiptos.BotaoOkEnabled = True
            Controls.Add(dtgEquiptos)
        End Sub

        ''' <summary>
        ''' The criteria fields, top to bottom (FrmLocalizarEquiptoTEM's designer puts the IMEI third).
        ''' </summary>
        Private Function Campos() As Control()
            Return New Control() {txtDescricao, txtCliente, txtIMEI, cmbTipoConsulta, chkInativos}
        End Function

        ''' <summary>
        ''' The criteria fields lie under the list's grid, so that the grid covers them when the list
        ''' hides its criteria (FrmLocalizarEquiptoTEM's designer brings them to the front).
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            For Each oCampo As Control In Campos()
                oCampo.SendToBack()
            Next
            MyBase.OnLoad(e)
        End Sub

        Private miContinuacao As Integer

        ''' <summary>
        ''' Lists the devices that match the criteria; bMais brings the next page.
        ''' </summary>
        Protected Sub Localizar(ByVal bMais As Boolean)
            If Not bMais Then
                dtgEquiptos.LimpaLista()
                miContinuacao = 0
            End If
            Dim oPesq As New equiptoPesqED With {.descricao = txtDescricao.Text, .imei = txtIMEI.Text, .cliente = txtCliente.Text, .descrTipo = cmbTipoConsulta.Text}
            If Not chkInativos.Checked Then
                oPesq.ativo = 1
                oPesq.ativoSpecified = True
            End If
            Dim oWS = CType(FunServ.CreateObjWebService(GetType(EquiptoSoapClient), "sca-jboss", False), EquiptoSoapClient)
            Dim oRet As equiptoPesqED = oWS.lista(oPesq)
            If oRet IsNot Nothing AndAlso oRet.lista IsNot Nothing AndAlso oRet.lista.Length > miContinuacao Then
                Dim oPagina() As equiptoED = oRet.lista.Skip(miContinuacao).Take(miQtdReg).ToArray()
                dtgEquiptos.AddElemento(oPagina, True)
                dtgEquiptos.AjustaColunas()
                miContinuacao += oPagina.Length
            End If
            dtgEquiptos.BotaoRodapeEnable = oRet IsNot Nothing AndAlso oRet.lista IsNot Nothing AndAlso oRet.lista.Length > miContinuacao
        End Sub

        ''' <summary>
        ''' The device picked by Seleciona.
        ''' </summary>
        Public ReadOnly Property Equipto() As equiptoED
            Get
                Return TryCast(dtgEquiptos.ItemEDSelecionado, equiptoED)
            End Get
        End Property

        ''' <summary>
        ''' Opens the search as a dialog to pick a device (starting from the code iCodigo, when not
        ''' 0); OK with a row selected answers OK.
        ''' </summary>
        Public Function Seleciona(ByVal tipo As PRInfraStr.Util.Forms.TipoSelecao, ByVal iCodigo As Integer) As DialogResult
            dtgEquiptos.MultiSelect = (tipo = PRInfraStr.Util.Forms.TipoSelecao.Multipla)
            dtgEquiptos.Dialogo = True
            If iCodigo <> 0 Then
                Dim oWS = CType(FunServ.CreateObjWebService(GetType(EquiptoSoapClient), "sca-jboss", False), EquiptoSoapClient)
                Dim oEquip As equiptoED = oWS.consultaSimples(New equiptoED With {.nroIntEquip = iCodigo, .nroIntEquipSpecified = True})
                If oEquip IsNot Nothing Then dtgEquiptos.AddElemento(oEquip, True)
            End If
            Return ShowDialog()
        End Function

        Private Sub dtgEquiptos_BotaoOKClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles dtgEquiptos.BotaoOKClick
            If Equipto IsNot Nothing Then DialogResult = DialogResult.OK
        End Sub

        Protected Overridable Sub Novo()
        End Sub

        Protected Overridable Sub Editar()
        End Sub

        Protected Overridable Sub Detalhes()
        End Sub

        Private Sub dtgEquiptos_BotaoLocalizarEnvia() Handles dtgEquiptos.BotaoLocalizarEnvia
            Try
                Localizar(False)
            Catch ex As Exception
                JalsaRia.CFunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub dtgEquiptos_MenuClick(ByRef sToolName As String) Handles dtgEquiptos.MenuClick
            Try
                Select Case sToolName
                    Case "btnNovo"
                        Novo()
                    Case "btnEditar"
                        If dtgEquiptos.ItemEDSelecionado IsNot Nothing Then Editar()
                    Case "btnDetalhes"
                        If dtgEquiptos.ItemEDSelecionado IsNot Nothing Then Detalhes()
                    Case "btnRodape"
                        Localizar(True)
                End Select
            Catch ex As Exception
                JalsaRia.CFunGen.TrataErro(ex)
            End Try
        End Sub

    End Class

End Namespace
