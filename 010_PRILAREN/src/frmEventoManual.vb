' A Windows form that shows, inserts or edits a manual event of a penalty process, with the mode
' held in msFuncao: "D" for detail, "I" for insert and "A" for edit. The detail constructor loads
' the record from the GpnProcessoPenalidade service and locks every field. The two CarregaForm
' overloads set up insert or edit mode, show the form and read mbSalvou once ShowForm returns.
' PrOk_OKClick runs ValidaDados and then calls the service for the current mode. Every method
' rethrows any failure as a new Exception with the same message and the original as its inner
' exception.
#Region " Option "

Option Explicit On

#End Region

#Region " Imports "

Imports ZALVORO.CGpnGen
Imports ZALVORO
Imports ZALVORO.GpnProcessoPenalidadeWS

#End Region

#Region " frmEventoManual "

Public Class frmEventoManual


    ''' <summary>
    ''' Mode letter checked by PrOk_OKClick. The parameterless constructor leaves it Nothing, so OK
    ''' does nothing until a CarregaForm overload sets it.
    ''' </summary>
    Private msFuncao As String
    ''' <summary>
    ''' Set True only after a save succeeds. Both CarregaForm overloads read it to report the
    ''' result.
    ''' </summary>
    Private mbSalvou As Boolean
    ''' <summary>
    ''' Record returned by the insert service. CarregaForm() hands it back to the caller only when
    ''' mbSalvou is True.
    ''' </summary>
    Private mAndamentoProcessoED As andamentoProcessoED
    ''' <summary>
    ''' Caller's record in edit mode. OK overwrites its date and observation and sends this same
    ''' object back to the service.
    ''' </summary>
    Private mAndamentoEdicaoED As GpnAndamentoProcessoWS.andamentoProcessoED

#Region " New() "


    ''' <summary>
    ''' Sets no mode. One of the CarregaForm overloads must be called to set the mode and show the
    ''' form.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Detail mode: a read-only view of an existing manual event.
    ''' </summary>
    Public Sub New(ByVal andamentoED As andamentoProcessoED)

        MyBase.New()

        Dim lex As Exception

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try

            msFuncao = "D"
            Me.Text = "Detalhes do Evento Manual"
            ' The combo is filled before CarregaDetalhes so that assigning the stored codEvento to
            ' Value can match one of the three items.
            Me.PopulaComboEventosAutomaticos()
            Me.CarregaDetalhes(andamentoED)

            ' OK is locked too, since the OK handler has no branch for "D".
            PrOk.ReadOnly = True
            Me.cmbCodProcPen.ReadOnly = True
            Me.cmbCodProcPen.DropDownStyle = ComboBoxStyle.Simple
            Me.prCbmEvento.ReadOnly = True
            Me.prCbmEvento.DropDownStyle = ComboBoxStyle.Simple
            Me.prDthEvento.ReadOnly = True
            Me.prTxtMotivo.ReadOnly = True

        Catch ex As Exception
            lex = ex
            Throw New Exception(lex.Message, lex)
        End Try

    End Sub

#End Region

#Region " CarregaDetalhes "

    ''' <summary>
    ''' Queries the service by nroIntAndamento alone and copies the code, event, date and
    ''' observation into the controls. If the service returns Nothing, the fields stay unchanged.
    ''' The client is closed in Finally, even on failure.
    ''' </summary>
    Private Sub CarregaDetalhes(ByVal andamentoED As andamentoProcessoED)

        Dim lex As Exception
        Dim andamentoEventoED As andamentoProcessoED
        Dim consultaProcessoPenalidadeWS As GpnProcessoPenalidadeRNImplClient = Nothing

        Try

            consultaProcessoPenalidadeWS = New GpnProcessoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnProcessoPenalidade"))
            gSubSetaDadosSessao(consultaProcessoPenalidadeWS)

            andamentoEventoED = New andamentoProcessoED()
            ' With XML-serialized proxies, a value whose Specified flag is False is left out of
            ' the request.
            andamentoEventoED.nroIntAndamentoSpecified = True
            andamentoEventoED.nroIntAndamento = andamentoED.nroIntAndamento

            andamentoEventoED = consultaProcessoPenalidadeWS.consultaAndamentoEventoManual(andamentoEventoED)

            If Not andamentoEventoED Is Nothing Then
                Me.cmbCodProcPen.Text = CStr(andamentoEventoED.codProcessoPenalidade)
                Me.prCbmEvento.Value = andamentoEventoED.codEvento
                ' CStr formats the date with the current culture, whereas edit mode uses an
                ' explicit dd/MM/yyyy pattern.
                Me.prDthEvento.Text = CStr(andamentoEventoED.dthEvento)
                Me.prTxtMotivo.Text = andamentoEventoED.observacao
            End If

        Catch ex As Exception
            lex = ex
            Throw New Exception(lex.Message, lex)
        Finally
            CGpnGen.FechaCliente(consultaProcessoPenalidadeWS)
        End Try

    End Sub

#End Region

#Region " CarregaForm "

    ''' <summary>
    ''' Insert mode. Returns the record created by the service, or Nothing when the form closes
    ''' without a successful save.
    ''' </summary>
    Public Function CarregaForm() As andamentoProcessoED

        Dim lex As Exception

        Try

            msFuncao = "I"
            Me.Text = "Incluir Evento Manual"
            Me.PopulaComboEventosAutomaticos()
            ' Selects the third item added by PopulaComboEventosAutomaticos, the one ending in
            ' 1003, and locks it, so every insert uses that event.
            Me.prCbmEvento.SelectedIndex = 2
            Me.prCbmEvento.ReadOnly = True

            goGeral.ShowForm(Me, True)

            If mbSalvou Then
                Return Me.mAndamentoProcessoED
            Else
                Return Nothing
            End If

        Catch ex As Exception
            lex = ex
            Throw New Exception(lex.Message, lex)
        End Try

    End Function

    ''' <summary>
    ''' Edits a step of a case (TELTALIX > Manutenção > Andamentos): its date and its observation
    ''' (Motivo), saved by GpnAndamentoProcesso.alteraAndamentoManualmente. True when it was saved.
    ''' </summary>
    Public Function CarregaForm(ByVal andamentoED As GpnAndamentoProcessoWS.andamentoProcessoED) As Boolean

        ' Edit mode. The event combo gets one item built from the event description, or an empty
        ' string when eventoED is Nothing, then ";" and codEvento. For example, description
        ' "Baixa" with code 7 gives "Baixa;7". Only the date and Motivo stay editable.
        msFuncao = "A"
        Me.Text = "Editar Andamento"
        mAndamentoEdicaoED = andamentoED
        Me.cmbCodProcPen.Text = CStr(andamentoED.codProcessoPenalidade)
        Me.cmbCodProcPen.ReadOnly = True
        Me.prCbmEvento.AddItem(If(andamentoED.eventoED Is Nothing, "", andamentoED.eventoED.descricao) & ";" & andamentoED.codEvento, -1)
        Me.prCbmEvento.SelectedIndex = 0
        Me.prCbmEvento.ReadOnly = True
        Me.prDthEvento.Text = andamentoED.dthEvento.ToString("dd/MM/yyyy")
        Me.prTxtMotivo.Text = andamentoED.observacao

        goGeral.ShowForm(Me, True)
        ' False whenever the form closes without a successful OK.
        Return mbSalvou

    End Function

#End Region

#Region " PopulaComboEventosAutomaticos "

    Private Sub PopulaComboEventosAutomaticos()

        Dim vlex As Exception

        Try

            ' Clearing first keeps repeated calls from duplicating the three items, each written
            ' as a description and a code separated by a semicolon.
            Me.prCbmEvento.Clear()
            Me.prCbmEvento.AddItem("Retorno do Correio Notificação de Recurso Intempestivo;1001", -1)
            Me.prCbmEvento.AddItem("Processo Baixado;1002", -1)
            Me.prCbmEvento.AddItem("Processo Baixado Judicialmente;1003", -1)

        Catch lex As Exception
            vlex = lex
            Throw New Exception(vlex.Message, vlex)
        End Try

    End Sub

#End Region

#Region " PrOk_OKClick "

    Private Sub PrOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOk.OKClick

        Dim mex As Exception
        Dim andamentoED As GpnProcessoPenalidadeWS.andamentoProcessoED
        Dim andamentoEventoED As GpnProcessoPenalidadeWS.andamentoProcessoED
        Dim incluiProcessoPenalidadeWS As GpnProcessoPenalidadeRNImplClient = Nothing

        Try

            ' In detail mode ("D") the OK button does nothing; insert mode ("I") and edit mode ("A") save.
            If Me.msFuncao = "I" Then

                ' ValidaDados shows its own warning, so a False result only skips the save.
                If Me.ValidaDados Then

                    incluiProcessoPenalidadeWS = New GpnProcessoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnProcessoPenalidade"))
                    gSubSetaDadosSessao(incluiProcessoPenalidadeWS)

                    andamentoEventoED = New GpnProcessoPenalidadeWS.andamentoProcessoED
                    andamentoEventoED.codProcessoPenalidadeSpecified = True
                    ' A non-numeric process code makes CType throw, and the Catch below rethrows
                    ' it wrapped.
                    andamentoEventoED.codProcessoPenalidade = CType(Me.cmbCodProcPen.Text, Long)
                    andamentoEventoED.codEventoSpecified = True
                    andamentoEventoED.codEvento = CType(Me.prCbmEvento.Value, Integer)
                    andamentoEventoED.dthEventoSpecified = True
                    andamentoEventoED.dthEvento = CType(Me.prDthEvento.TextMask, Date)
                    andamentoEventoED.observacao = Me.prTxtMotivo.Text
                    andamentoED = andamentoEventoED

                    Cursor = Cursors.WaitCursor

                    Me.mAndamentoProcessoED = incluiProcessoPenalidadeWS.incluiAndamentoEventosManuais(andamentoED)

                    Cursor = Cursors.Default

                    ' Success needs a returned record with nroIntAndamento above zero. Otherwise
                    ' the form stays open with no message and mbSalvou stays False.
                    If Not Me.mAndamentoProcessoED Is Nothing AndAlso Me.mAndamentoProcessoED.nroIntAndamento > 0 Then
                        goGeral.FunGen.Aviso("Evento Manual incluído com sucesso.", Nothing)
                        Me.mbSalvou = True
                        Me.Close()
                    End If

                End If

            ElseIf Me.msFuncao = "A" AndAlso Me.ValidaDados Then

                ' AndAlso evaluates ValidaDados only in mode "A". Using disposes this client, and
                ' the edit counts as successful whenever alteraAndamentoManualmente returns
                ' without throwing.
                Using oServico As New GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImplClient(GetBind, GetEndpointAddress("GpnAndamentoProcesso"))
                    gSubSetaDadosSessao(oServico)
                    mAndamentoEdicaoED.dthEvento = CType(Me.prDthEvento.TextMask, Date)
                    mAndamentoEdicaoED.dthEventoSpecified = True
                    mAndamentoEdicaoED.observacao = Me.prTxtMotivo.Text
                    oServico.alteraAndamentoManualmente(mAndamentoEdicaoED)
                End Using
                goGeral.FunGen.Aviso("Andamento alterado com sucesso.", Nothing)
                Me.mbSalvou = True
                Me.Close()

            End If

        Catch ex As Exception
            mex = ex
            Throw New Exception(mex.Message, mex)
        Finally
            ' Runs in every mode, so in edit mode it receives Nothing, because only the insert
            ' branch creates this client.
            CGpnGen.FechaCliente(incluiProcessoPenalidadeWS)
        End Try

    End Sub

#End Region

#Region " ValidaDados "

    ''' <summary>
    ''' Checks the fields in screen order and stops at the first one that is empty or only
    ''' whitespace, showing a warning tied to that control.
    ''' </summary>
    Private Function ValidaDados() As Boolean

        Dim lex As Exception

        Try
            If Me.cmbCodProcPen.Text.Trim.Equals(String.Empty) Then

                goGeral.FunGen.Aviso("Informe o Código do Processo.", CType(Me.cmbCodProcPen, Control))
                Return False

            ElseIf Me.prCbmEvento.SelectedIndex < 0 Then

                goGeral.FunGen.Aviso("Informe o Tipo de Evento Manual.", CType(Me.prCbmEvento, Control))
                Return False

            ElseIf Me.prDthEvento.Text.Trim.Equals(String.Empty) Then

                goGeral.FunGen.Aviso("Informe a Data do Evento.", CType(Me.prDthEvento, Control))
                Return False

            ElseIf Me.prTxtMotivo.Text.Trim.Equals(String.Empty) Then

                goGeral.FunGen.Aviso("Informe o Motivo.", CType(Me.prTxtMotivo, Control))
                Return False

            End If

            Return True

        Catch ex As Exception
            lex = ex
            Throw New Exception(lex.Message, lex)
        End Try

    End Function

#End Region

#Region " LimpaCampos "

    ''' <summary>
    ''' Blanks the text fields and selects the first event item.
    ''' </summary>
    Private Sub LimpaCampos()

        Dim vlex As Exception

        Try

            Me.cmbCodProcPen.Text = String.Empty
            Me.prCbmEvento.SelectedIndex = 0
            Me.prDthEvento.Text = String.Empty
            Me.prTxtMotivo.Text = String.Empty

        Catch lex As Exception
            vlex = lex
            Throw New Exception(vlex.Message, vlex)
        End Try

    End Sub

#End Region

End Class

#End Region
