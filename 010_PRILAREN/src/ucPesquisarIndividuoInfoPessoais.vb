' Collects a driver's personal search fields (name, mother, father, birth date, sex), checks them
' and runs a driver lookup with them. Each field change is re-raised as an event of this control,
' so a host can react to each field separately. A host calls Inicializa once to fill the sex list,
' then ValidaCriterios before LocalizaCondutor. After the lookup it reads TextoFiltro and
' ListaCondutorED, which LocalizaCondutor fills. Exceptions in the handlers and public routines go
' to TrataErro rather than up to the caller.
Option Explicit On


Public Class ucPesquisarIndividuoInfoPessoais

#Region "Declarações"

    'para poder controlar e tratar separadamente os campos de pessoas
    Public Event NomeCondutorChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event NomeMaeChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event NomePaiChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event SexoChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event DthNascimentoChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Readable summary of the criteria used by the last LocalizaCondutor, with one "Label: value"
    ''' line per filled field.
    ''' </summary>
    Private msTextoFiltro As String
    ''' <summary>
    ''' Results of the last lookup; Nothing before any lookup and when the lookup found nothing.
    ''' </summary>
    Private mListaCondutoresED() As ZALVORO.GpnCondutorWS.condutorGpnED

#End Region ' Declarações

#Region "Eventos"

    ''' <summary>
    ''' Each handler re-raises its box's change as this control's own event, with the control as
    ''' sender instead of the inner box.
    ''' </summary>
    Private Sub prNomeCondutor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prNomeCondutor.TextChanged
        Try
            RaiseEvent NomeCondutorChanged(Me, New EventArgs())
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prNomeMae_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prNomeMae.TextChanged
        Try
            RaiseEvent NomeMaeChanged(Me, New EventArgs())
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prNomePai_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prNomePai.TextChanged
        Try
            RaiseEvent NomePaiChanged(Me, New EventArgs())
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prDthNascimento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prDthNascimento.TextChanged
        Try
            RaiseEvent DthNascimentoChanged(Me, New EventArgs())
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prSexo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prSexo.SelectedIndexChanged
        Try
            RaiseEvent SexoChanged(Me, New EventArgs)
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ucPesquisarIndividuoInfoPessoais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono, scaling the font, moves the boxes right while the forms keep the panel 553 wide, so
        ' the date and Sexo fell outside it; it is widened to hold them (on Windows they fit).
        Width = Math.Max(Width, prSexo.Right + prNomeCondutor.Left)
    End Sub

#End Region ' Eventos

#Region "Métodos Privados"

    Public Sub New()
        ' Starts with an empty summary and no results, so TextoFiltro and ListaCondutorED can be
        ' read before any lookup.
        Me.msTextoFiltro = String.Empty
        Me.mListaCondutoresED = Nothing
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' True when at least one field is filled. Blank or whitespace-only text counts as empty, and
    ''' so does a sex value of 0, the blank item added by Inicializa.
    ''' </summary>
    Private Function CriterioPreenchido() As Boolean
        Try
            Return Not (prNomeCondutor.Text.Trim.Equals(String.Empty) AndAlso _
                            Me.prDthNascimento.Text.Trim.Equals(String.Empty) AndAlso _
                            prNomePai.Text.Trim.Equals(String.Empty) AndAlso _
                            prNomeMae.Text.Trim.Equals(String.Empty) AndAlso _
                            (Me.prSexo.Value = 0))
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

#End Region ' Métodos Privados

#Region "Métodos Públicos"

    Public Sub Inicializa()
        Try
            ' The blank item carries value 0, which CriterioPreenchido and LocalizaCondutor both
            ' read as no sex chosen.
            Me.prSexo.AddItem(" |0", -1)
            Me.prSexo.AddItem("Masculino|1", -1)
            Me.prSexo.AddItem("Feminino|2", -1)
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub Reseta()
        Try
            Me.prNomeCondutor.Text = String.Empty
            Me.prNomeMae.Text = String.Empty
            Me.prNomePai.Text = String.Empty
            Me.prDthNascimento.Text = String.Empty
            ' Index -1 leaves no item selected, so the sex field reads as empty again.
            Me.prSexo.SelectedIndex = -1
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Function ValidaCriterios() As Boolean
        Try
            ' Clears the summary first, so a failed validation leaves no stale filter text from an
            ' earlier lookup.
            Me.msTextoFiltro = String.Empty

            If Not Trim(Me.prDthNascimento.Text) = String.Empty Then
                Dim lData As DateTime
                ' The date is parsed from TextMask, not Text. A value that doesn't parse, or a
                ' date later than now, stops validation with a warning.
                If Not DateTime.TryParse(Me.prDthNascimento.TextMask, lData) Then
                    goGeral.FunGen.Aviso("Data Nascimento deve ser válida.", Nothing)
                    Return False
                End If

                If DateTime.Compare(lData, DateTime.Now) > 0 Then
                    goGeral.FunGen.Aviso("Data Nascimento deve ser MENOR que a data atual.", Nothing)
                    Return False
                End If

            End If

            ' The name is required even when other fields are filled, so a true PossuiCriterio
            ' alone does not make the criteria valid.
            If Me.prNomeCondutor.Text.Trim.Equals(String.Empty) Then
                goGeral.FunGen.Aviso("Nome deve ser informado.", Nothing)
                Return False

            End If

            Return True

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    Public Function LocalizaCondutor() As Boolean
        Dim svcLocalizaCondutor As ZALVORO.GpnCondutorWS.GpnCondutorRNImplClient = Nothing
        Try
            ' The client is built from the binding and endpoint address given by CGpnGen, and
            ' session data is applied to it. The Finally block closes it whether the lookup
            ' succeeds, fails or throws.
            svcLocalizaCondutor = New ZALVORO.GpnCondutorWS.GpnCondutorRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnCondutor"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(svcLocalizaCondutor)
            Dim lCondutor As New ZALVORO.GpnCondutorWS.condutorGpnED
            With lCondutor
                ' Asks for the personal-info search type and sets the address and CNH-situation
                ' flags; tipoConsultaSpecified must be True for tipoConsulta to be taken into
                ' account.
                .tipoConsulta = ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum.INFO_PESSOAIS
                .tipoConsultaSpecified = True
                .consultaEndereco = True
                .consultaSituacaoCNH = True
            End With

            ' Results are cleared before the search, so an empty or failing lookup leaves
            ' ListaCondutorED as Nothing.
            mListaCondutoresED = Nothing

            If Not prNomeCondutor.Text = String.Empty Then
                lCondutor.nome = prNomeCondutor.Text

                msTextoFiltro = "Condutor: " + prNomeCondutor.Text

            End If

            If Not prNomeMae.Text = String.Empty Then
                lCondutor.mae = prNomeMae.Text

                ' Each filled field adds a line, with a newline inserted only when the summary
                ' already has text. For example, name ANA with Feminino selected gives "Condutor:
                ' ANA", a newline, then "Sexo: Feminino".
                msTextoFiltro = IIf(msTextoFiltro.Length > 0, String.Concat(msTextoFiltro, ControlChars.NewLine), "") & "Mãe: " & prNomeMae.Text
            End If

            If Not prNomePai.Text = String.Empty Then
                lCondutor.pai = prNomePai.Text

                msTextoFiltro = IIf(msTextoFiltro.Length > 0, String.Concat(msTextoFiltro, ControlChars.NewLine), "") & "Pai: " & prNomePai.Text
            End If

            If Not Trim(Me.prDthNascimento.Text) = String.Empty Then
                Dim lDthNasc As DateTime
                lDthNasc = CDate(prDthNascimento.TextMask)

                ' Packs the date as a yyyyMMdd number: 7 March 1985 gives "1985" & "03" & "07",
                ' which is 19850307.
                lCondutor.samdNasc = CInt(CStr(lDthNasc.Year) + lDthNasc.Month.ToString("00") + lDthNasc.Day.ToString("00"))
                lCondutor.samdNascSpecified = True

                msTextoFiltro = IIf(msTextoFiltro.Length > 0, String.Concat(msTextoFiltro, ControlChars.NewLine), "") & _
                                              "Data Nascimento: " & prDthNascimento.Text
            End If

            If prSexo.Value <> 0 Then
                ' The selected item's value (1 or 2) is sent as the sex code, with sexoSpecified
                ' marking it as set.
                lCondutor.sexo = CSByte(prSexo.Value)
                lCondutor.sexoSpecified = True

                msTextoFiltro = IIf(msTextoFiltro.Length > 0, String.Concat(msTextoFiltro, ControlChars.NewLine), "") & _
                                              "Sexo: " & prSexo.Text
            End If

            Dim lListaCondutores() As ZALVORO.GpnCondutorWS.condutorGpnED = ZALVORO.CGpnGen.PesquisaCondutorLista(lCondutor, True)

            If Not lListaCondutores Is Nothing AndAlso lListaCondutores.Length > 0 Then
                Me.mListaCondutoresED = lListaCondutores

                ' When a name was typed, the first result whose name matches it exactly, ignoring
                ' case and surrounding spaces, replaces the list as a one-element array. If none
                ' matches, all results are kept.
                If Not prNomeCondutor.Text = String.Empty Then

                    For Each lCondutorED As ZALVORO.GpnCondutorWS.condutorGpnED In lListaCondutores
                        If lCondutorED.nome.Trim.ToUpper.Equals(prNomeCondutor.Text.Trim.ToUpper) Then
                            Me.mListaCondutoresED = Nothing
                            Me.mListaCondutoresED = New ZALVORO.GpnCondutorWS.condutorGpnED(0) {}
                            Me.mListaCondutoresED(0) = lCondutorED
                            Exit For
                        End If
                    Next lCondutorED

                End If

                ' True means at least one driver came back, even when no exact name match narrowed
                ' the list.
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(svcLocalizaCondutor)
        End Try
    End Function

    Public Sub SetaFoco()
        Try
            ' Puts the cursor on the name box, the one field ValidaCriterios requires.
            prNomeCondutor.Focus()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region ' Métodos Públicos

#Region "Propriedades Públicas"

    Public ReadOnly Property PossuiCriterio() As Boolean
        Get
            ' Re-evaluated on every read, so it reflects the fields as they are at that moment.
            Return Me.CriterioPreenchido
        End Get
    End Property

    Public ReadOnly Property TextoFiltro() As String
        Get
            Return msTextoFiltro
        End Get
    End Property

    Public ReadOnly Property ListaCondutorED() As ZALVORO.GpnCondutorWS.condutorGpnED()
        Get
            Return mListaCondutoresED
        End Get
    End Property

#End Region ' Propriedades Públicas

End Class
