Option Explicit On

''' <summary>
''' Search panel for a driver by one of his documents: the type of document and its number. Call
''' Inicializa once, then ValidaCriterios, then LocalizaCondutor.
''' </summary>
Public Class ucPesquisarIndividuoDocumento
    Inherits UserControl

    ''' <summary>
    ''' Raised from prTipoDocumento_SelectedIndexChanged whenever the chosen document type changes.
    ''' </summary>
    Public Event TipoDocumentoChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private WithEvents prTipoDocumento As New JalsaRia.prCombo
    Private WithEvents prNumero As New JalsaRia.prTextBox
    ''' <summary>
    ''' Cleared by ValidaCriterios and set by LocalizaCondutor to "type: number", for the caller to
    ''' show as the search filter.
    ''' </summary>
    Private msTextoFiltro As String = String.Empty
    Private moCondutorED As ZALVORO.GpnCondutorWS.condutorGpnED
    ''' <summary>
    ''' Holds at most one driver: the single result of LocalizaCondutor, wrapped for callers that
    ''' take a list.
    ''' </summary>
    Private mListaCondutoresED() As ZALVORO.GpnCondutorWS.condutorGpnED

    Public Sub New()
        prTipoDocumento.LabelText = "Documento:"
        prTipoDocumento.LeftControl = 70
        prTipoDocumento.SetBounds(3, 3, 470, 21)
        ' The items are "text|code": Value reads the code.
        prTipoDocumento.ValueCol = 1
        prNumero.LabelText = "Número:"
        prNumero.LeftControl = 70
        prNumero.SetBounds(3, 29, 300, 21)
        Controls.Add(prTipoDocumento)
        Controls.Add(prNumero)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch, so calling it again does not duplicate items.
    ''' </summary>
    Public Sub Inicializa()
        Try
            prTipoDocumento.Clear()
            ' The blank entry (-1) means no document chosen.
            prTipoDocumento.AddItem(" |-1", -1)
            ' The service searches drivers by no biometric registration, so that type is not offered.
            For Each eTipo As ZALVORO.Enums.enTipoDocumento In [Enum].GetValues(GetType(ZALVORO.Enums.enTipoDocumento))
                If eTipo = ZALVORO.Enums.enTipoDocumento.CADASTRAMENTO_DE_BIOMETRIA Then Continue For
                ' Each label is the enum name with underscores turned to spaces in proper case,
                ' plus the code after the bar: FORMULARIO_CNH becomes "Formulario Cnh|" and its
                ' integer value.
                prTipoDocumento.AddItem(StrConv(eTipo.ToString.Replace("_", " "), VbStrConv.ProperCase) & "|" & CInt(eTipo), -1)
            Next
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub Reseta()
        Try
            ' Index -1 selects nothing at all, not even the blank entry; Selected reads False
            ' either way.
            prTipoDocumento.SelectedIndex = -1
            prNumero.Text = String.Empty
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub SetaFoco()
        Try
            prTipoDocumento.Focus()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' True when a document type is chosen.
    ''' </summary>
    Public ReadOnly Property Selected() As Boolean
        Get
            ' Index 0 is the blank entry added by Inicializa, so both it and -1 count as no
            ' choice.
            Return prTipoDocumento.SelectedIndex > 0
        End Get
    End Property

    Public ReadOnly Property TipoDocumento() As ZALVORO.Enums.enTipoDocumento
        Get
            ' Valid only when Selected is True; otherwise the code read is that of the blank entry
            ' or none.
            Return CType(CInt(prTipoDocumento.Value), ZALVORO.Enums.enTipoDocumento)
        End Get
    End Property

    Public ReadOnly Property TextoFiltro() As String
        Get
            Return msTextoFiltro
        End Get
    End Property

    Public ReadOnly Property CondutorED() As ZALVORO.GpnCondutorWS.condutorGpnED
        Get
            Return moCondutorED
        End Get
    End Property

    Public ReadOnly Property ListaCondutorED() As ZALVORO.GpnCondutorWS.condutorGpnED()
        Get
            Return mListaCondutoresED
        End Get
    End Property

    ''' <summary>
    ''' On an exception the error is handled and the function returns False.
    ''' </summary>
    Public Function ValidaCriterios() As Boolean
        Try
            msTextoFiltro = String.Empty
            If Not Selected Then
                goGeral.FunGen.Aviso("Tipo de documento deve ser informado.", Nothing)
                Return False
            End If
            ' A number of only spaces counts as empty.
            If prNumero.Text.Trim.Equals(String.Empty) Then
                goGeral.FunGen.Aviso("Número do documento deve ser informado.", Nothing)
                Return False
            End If
            Return True
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Looks the driver up by the document; False when none is found (the operator is told).
    ''' </summary>
    Public Function LocalizaCondutor() As Boolean
        Try
            Dim lCondutor As New ZALVORO.GpnCondutorWS.condutorGpnED
            Dim sNumero As String = prNumero.Text.Trim
            ' Cleared first, so a failed or raising search leaves both results Nothing.
            moCondutorED = Nothing
            mListaCondutoresED = Nothing
            With lCondutor
                .tipoConsulta = TipoConsulta(TipoDocumento)
                .tipoConsultaSpecified = True
                .consultaEndereco = True
                .consultaSituacaoCNH = True
                Select Case TipoDocumento
                    Case ZALVORO.Enums.enTipoDocumento.CPF
                        ' Val reads digits until the first character it cannot parse, so "12345-6"
                        ' is sent as 12345.
                        .cpf = CLng(Val(sNumero))
                        .cpfSpecified = True
                    Case ZALVORO.Enums.enTipoDocumento.CNH, ZALVORO.Enums.enTipoDocumento.PGU, ZALVORO.Enums.enTipoDocumento.FORMULARIO_RENACH
                        .registro = CLng(Val(sNumero))
                        .registroSpecified = True
                    Case ZALVORO.Enums.enTipoDocumento.FORMULARIO_CNH
                        .nroFormCnh = CLng(Val(sNumero))
                        .nroFormCnhSpecified = True
                    Case Else
                        ' Other document types, identity among them, are sent as the trimmed text.
                        .identidade = sNumero
                End Select
            End With
            msTextoFiltro = prTipoDocumento.Text & ": " & sNumero
            ' The filter text is set before the search, so it is filled even when no driver is
            ' found.
            moCondutorED = ZALVORO.CGpnGen.PesquisaCondutor(lCondutor, True)
            ' On an exception the error is handled and the function returns False, as it does when
            ' no driver comes back.
            If moCondutorED Is Nothing Then Return False
            mListaCondutoresED = New ZALVORO.GpnCondutorWS.condutorGpnED() {moCondutorED}
            Return True
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' The service's search type of a document type: the same name, but for the two the service
    ''' names otherwise.
    ''' </summary>
    Private Function TipoConsulta(ByVal eTipo As ZALVORO.Enums.enTipoDocumento) As ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum
        Select Case eTipo
            Case ZALVORO.Enums.enTipoDocumento.FORMULARIO_RENACH
                Return ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum.RENACH
            Case ZALVORO.Enums.enTipoDocumento.IDENTIDADE_MILITAR
                Return ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum.CARTEIRA_MILITAR
            Case Else
                ' Enum.Parse maps by identical name and throws when the service enum has no such
                ' name; inside LocalizaCondutor that reaches the handler and the search returns
                ' False.
                Return CType([Enum].Parse(GetType(ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum), eTipo.ToString), ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum)
        End Select
    End Function

    Private Sub prTipoDocumento_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles prTipoDocumento.SelectedIndexChanged
        Try
            RaiseEvent TipoDocumentoChanged(Me, New EventArgs())
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
