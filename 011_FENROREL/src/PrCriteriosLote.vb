Imports PRInfraStr.Util

''' <summary>
''' Lets the user pick one batch search criterion from a combo and shows only the panel for that
''' criterion. Entered values come back through typed properties, and CriterioInformado with
''' MsgValidacao tells the caller whether the active criterion is complete and what to report if
''' not.
''' </summary>
Public Class PrCriteriosLote
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Height of the criterion row alone; the selection handler adds the height of the one visible
    ''' panel to it.
    ''' </summary>
    Private Const DEFAULT_HEIGHT As Integer = 30

    ''' <summary>
    ''' The numbers here must equal the values after the bar in the combo items, because the handler
    ''' casts the combo's Value straight to this enum.
    ''' </summary>
    Public Enum TipoCriterio
        Todos = 0
        Equipamentos = 1
        Autos_Infracao = 2
        Data_Infracao = 3
        Operador_Analise = 4
        Placa_Veiculo = 5
        Data_Lavratura = 6
        Agente = 7
    End Enum

    ''' <summary>
    ''' Raised on each criterion change and on edits to its input fields.
    ''' </summary>
    Public Event OnChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private mTipoCriterio As TipoCriterio

    Public Sub New()

        ' Chamada necessária para o designer.
        InitializeComponent()

        ' Adicione quaisquer inicializações após a chamada InitializeComponent().
        prCrterio.Clear()

        ' The number after the bar is the item's value: the handler matches it against "1" to "7"
        ' for the panels and casts it to TipoCriterio. Display order differs from enum order on
        ' purpose, so Agente and Data de Lavratura sit before Operador.
        prCrterio.AddItem("Todos|0", -1)
        prCrterio.AddItem("Equipamento|1", -1)
        prCrterio.AddItem("Auto de Infração|2", -1)
        prCrterio.AddItem("Data da Infração|3", -1)
        prCrterio.AddItem("Data de Lavratura|6", -1)
        prCrterio.AddItem("Agente|7", -1)
        prCrterio.AddItem("Operador de Análise|4", -1)
        prCrterio.AddItem("Placa|5", -1)

        prCrterio.SelectedIndex = 0
        ' Outside a Teltalix login the órgão cannot be edited and keeps the default set when Auto
        ' de Infração is chosen.
        If PRInfraStr.Servidor.FunServ.getMTM IsNot Nothing Then
            If Not PRInfraStr.Servidor.FunServ.getMTM.TeltalixLogado Then
                prLocOrgao.ReadOnly = True
            End If
        End If

        ' Starts showing only the criterion row; the handler resizes once a panel is shown.
        Me.Height = DEFAULT_HEIGHT

    End Sub

    ''' <summary>
    ''' Resets the inputs of every criterion, not just the active one. Codes go to 0 and texts to
    ''' empty, which CriterioInformado reads as not informed; each text reset can raise OnChanged
    ''' through the field handlers below.
    ''' </summary>
    Public Sub Limpar()
        Me.prLocEquipto.Codigo = 0
        Me.prLocOrgao.CodOrgao = 0

        txtNsu.Text = String.Empty
        prDataInicio.Text = String.Empty
        prDataFim.Text = String.Empty
        PrDataLavrInicial.Text = String.Empty
        PrDataLavrFinal.Text = String.Empty

        txtOperador.Text = String.Empty
        prPlacaVeic.Text = String.Empty

        txtAgente.Text = String.Empty
    End Sub

    Public ReadOnly Property CriterioInformado() As Boolean
        Get
            Select Case mTipoCriterio
                Case TipoCriterio.Equipamentos
                    Return (Me.prLocEquipto.Codigo <> 0)
                Case TipoCriterio.Autos_Infracao
                    ' Uses And, not AndAlso, so both sides are evaluated; both a non-zero órgão
                    ' and a non-blank NSU are required.
                    Return Not (Me.prLocOrgao.CodOrgao = 0) _
                        And Not String.IsNullOrEmpty(Me.txtNsu.Text.Trim)
                Case TipoCriterio.Data_Infracao
                    Return Not (String.IsNullOrEmpty(Me.prDataInicio.Text.Trim) Or _
                                String.IsNullOrEmpty(Me.prDataFim.Text.Trim))
                Case TipoCriterio.Data_Lavratura
                    Return Not (String.IsNullOrEmpty(Me.PrDataLavrInicial.Text.Trim) Or _
                                String.IsNullOrEmpty(Me.PrDataLavrFinal.Text.Trim))
                Case TipoCriterio.Operador_Analise
                    Return Not String.IsNullOrEmpty(Me.txtOperador.Text.Trim)
                Case TipoCriterio.Agente
                    Return Not String.IsNullOrEmpty(Me.txtAgente.Text.Trim)
                Case TipoCriterio.Placa_Veiculo
                    ' Defers to the plate control's own IsValid, so a plate that is typed but
                    ' malformed also fails, matching the "inválida ou não informada" message.
                    Return Me.prPlacaVeic.IsValid
                Case Else
                    Return True
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Mirrors the cases of CriterioInformado one to one; criteria that always pass return an empty
    ''' string, so callers should only show this text when CriterioInformado is False.
    ''' </summary>
    Public ReadOnly Property MsgValidacao() As String
        Get
            Select Case mTipoCriterio
                Case TipoCriterio.Equipamentos
                    Return "Equipamento deve ser informado."
                Case TipoCriterio.Autos_Infracao
                    Return "Órgão Fiscalizador e Número de Série devem ser informados."
                Case TipoCriterio.Data_Infracao, TipoCriterio.Data_Lavratura
                    Return "Datas de início e fim devem ser informadas."
                Case TipoCriterio.Operador_Analise
                    Return "Operador de análise deve ser informado."
                Case TipoCriterio.Agente
                    Return "Agente deve ser informado."
                Case TipoCriterio.Placa_Veiculo
                    Return "Placa inválida ou não informada."
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Read-only; the criterion changes only through the combo selection.
    ''' </summary>
    Public ReadOnly Property Criterio() As TipoCriterio
        Get
            Return Me.mTipoCriterio
        End Get
    End Property

    Public Property NroIntEquipto() As Integer
        Get
            Return Me.prLocEquipto.Codigo
        End Get
        Set(ByVal Value As Integer)
            Me.prLocEquipto.Codigo = Value
        End Set
    End Property

    Public Property CodOat() As Integer
        Get
            Return Me.prLocOrgao.CodOrgao
        End Get
        Set(ByVal Value As Integer)
            Me.prLocOrgao.CodOrgao = Value
        End Set
    End Property

    ''' <summary>
    ''' Read trimmed but written as given, so a value set with spaces reads back without them.
    ''' </summary>
    Public Property NsuAinfr() As String
        Get
            Return Me.txtNsu.Text.Trim
        End Get
        Set(ByVal Value As String)
            Me.txtNsu.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' An empty field yields the current moment, so an unset date looks like today; check
    ''' CriterioInformado before trusting it.
    ''' </summary>
    Public Property DataInicio() As DateTime
        Get
            ' This emptiness test does not trim, so whitespace-only text goes on to the parse,
            ' unlike CriterioInformado. Non-empty text is converted from the control's SAMD value
            ' by FunGen.ForData and then CDate.
            If String.IsNullOrEmpty(Me.prDataInicio.Text) Then
                Return DateTime.Now
            Else
                Return CDate(FunGen.ForData(Me.prDataInicio.SAMD))
            End If
        End Get
        Set(ByVal Value As DateTime)
            ' CStr formats with the current culture and includes the time part.
            Me.prDataInicio.Text = CStr(Value)
        End Set
    End Property

    ''' <summary>
    ''' Same empty-means-now rule and SAMD conversion as DataInicio, for the lavratura start field.
    ''' </summary>
    Public Property DataIniLavratura() As DateTime
        Get
            If String.IsNullOrEmpty(Me.PrDataLavrInicial.Text) Then
                Return DateTime.Now
            Else
                Return CDate(FunGen.ForData(Me.PrDataLavrInicial.SAMD))
            End If
        End Get
        Set(ByVal Value As DateTime)
            Me.PrDataLavrInicial.Text = CStr(Value)
        End Set
    End Property

    ''' <summary>
    ''' Same rule as DataInicio; an empty end date also reads as the current moment, so an unset
    ''' range looks like now to now.
    ''' </summary>
    Public Property DataFim() As DateTime
        Get
            If String.IsNullOrEmpty(Me.prDataFim.Text) Then
                Return DateTime.Now
            Else
                Return CDate(FunGen.ForData(Me.prDataFim.SAMD))
            End If
        End Get
        Set(ByVal Value As DateTime)
            Me.prDataFim.Text = CStr(Value)
        End Set
    End Property

    ''' <summary>
    ''' Same rule as DataInicio, for the lavratura end field.
    ''' </summary>
    Public Property DataFimLavratura() As DateTime
        Get
            If String.IsNullOrEmpty(Me.PrDataLavrFinal.Text) Then
                Return DateTime.Now
            Else
                Return CDate(FunGen.ForData(Me.PrDataLavrFinal.SAMD))
            End If
        End Get
        Set(ByVal Value As DateTime)
            Me.PrDataLavrFinal.Text = CStr(Value)
        End Set
    End Property

    ''' <summary>
    ''' An empty field gives 0; non-numeric text makes CLng throw.
    ''' </summary>
    Public Property OpeardorAnalise() As Long
        Get
            If String.IsNullOrEmpty(Me.txtOperador.Text.Trim) Then
                Return 0
            Else
                Return CLng(Me.txtOperador.Text.Trim)
            End If
        End Get
        Set(ByVal Value As Long)
            ' Setting 0 writes "0", which is not empty, so CriterioInformado then reports the
            ' operator as informed, although the getter would also return 0 for an empty field.
            Me.txtOperador.Text = CStr(Value)
        End Set
    End Property

    ''' <summary>
    ''' Same empty-gives-0 and CLng rules as OpeardorAnalise, applied to the agent field.
    ''' </summary>
    Public Property Agente() As Long
        Get
            If String.IsNullOrEmpty(Me.txtAgente.Text.Trim) Then
                Return 0
            Else
                Return CLng(Me.txtAgente.Text.Trim)
            End If
        End Get
        Set(ByVal Value As Long)
            Me.txtAgente.Text = CStr(Value)
        End Set
    End Property

    ''' <summary>
    ''' Returned untrimmed, unlike NsuAinfr.
    ''' </summary>
    Public Property PlacaVeic() As String
        Get
            Return Me.prPlacaVeic.Text
        End Get
        Set(ByVal Value As String)
            Me.prPlacaVeic.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs each time the combo selection changes. Steps in order: show the matching panel, record
    ''' the criterion, clear all inputs, resize to fit, prefill the órgão for Autos_Infracao, then
    ''' raise OnChanged once more for the new criterion.
    ''' </summary>
    Private Sub prCrterio_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prCrterio.SelectedIndexChanged
        Dim ctrl As Control

        Try
            ' Each value from "1" to "7" makes exactly one panel visible; "0" hides them all.
            Me.pnlEquipamento.Visible = (Me.prCrterio.Value = "1")
            Me.pnlAutoInfracao.Visible = (Me.prCrterio.Value = "2")
            Me.pnlDataInfracao.Visible = (Me.prCrterio.Value = "3")
            Me.pnlOperadorAnalise.Visible = (Me.prCrterio.Value = "4")
            Me.pnlPlacaVeic.Visible = (Me.prCrterio.Value = "5")
            Me.pnlDataLavratura.Visible = (Me.prCrterio.Value = "6")
            Me.pnlAgente.Visible = (Me.prCrterio.Value = "7")

            ' The combo's value column, not its position, must match TipoCriterio. Items are
            ' listed out of enum order (6 and 7 come before 4), so SelectedIndex cannot stand in
            ' for the criterion.
            Me.mTipoCriterio = CType(Me.prCrterio.Value, TipoCriterio)

            ' Runs on every criterion change, so values typed for the previous criterion are
            ' dropped. Clearing the fields can fire their TextChanged handlers, which raise
            ' OnChanged before the final raise below.
            Me.Limpar()

            Me.Height = DEFAULT_HEIGHT
            ' Height is assigned rather than added, so it reflects the last visible panel found.
            ' Example: a visible 45-pixel panel gives 30 + 45 = 75; with none visible the control
            ' stays at 30.
            For Each ctrl In Me.Controls
                ' This is an exact type test, so only plain Panels count and the criterion combo
                ' is skipped.
                If ctrl.GetType Is GetType(Panel) AndAlso ctrl.Visible Then
                    Me.Height = DEFAULT_HEIGHT + ctrl.Height
                End If
            Next

            ' Must come after Limpar, or the default órgão would be cleared again.
            If Me.mTipoCriterio = TipoCriterio.Autos_Infracao Then
                ' The default órgão comes from the parameters' OperCodOat, so the Autos_Infracao
                ' criterion starts with the órgão filled and only the NSU left to type.
                Me.prLocOrgao.CodOrgao = PRInfraStr.Util.Infracoes.FunSit.getParametros.OperCodOat
            End If

            RaiseEvent OnChanged(Me, New EventArgs)

        Catch ex As Exception
            ' Any failure above is reported here, and OnChanged is then not raised for that
            ' change.
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each field handler forwards the edit as this control's OnChanged, so a parent can re-check
    ''' CriterioInformado after each keystroke.
    ''' </summary>
    Private Sub txtOperador_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtOperador.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    Private Sub txtAgente_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAgente.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    Private Sub prDataInicio_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prDataInicio.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    Private Sub prDataFim_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prDataFim.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    Private Sub txtNsu_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtNsu.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' The órgão locator signals a choice through Selecionado rather than a text change, and that
    ''' choice is forwarded the same way.
    ''' </summary>
    Private Sub prLocOrgao_Selecionado(ByVal Sender As Object, ByVal e As PRInfraStr.Controls.Infracoes.SitLocalizaOrgao.SelecionadoEventArgs) Handles prLocOrgao.Selecionado
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' The equipment locator raises its own OnChanged, which is passed on with this control as the
    ''' sender.
    ''' </summary>
    Private Sub prLocEquipto_OnChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLocEquipto.OnChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Plate edits are forwarded too, so the parent can re-check the plate's IsValid while it is
    ''' typed.
    ''' </summary>
    Private Sub prPlacaVeic_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prPlacaVeic.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    Private Sub PrDataLavrFinal_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PrDataLavrFinal.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub

    Private Sub PrDataLavrInicial_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PrDataLavrInicial.TextChanged
        RaiseEvent OnChanged(Me, New EventArgs)
    End Sub
End Class
