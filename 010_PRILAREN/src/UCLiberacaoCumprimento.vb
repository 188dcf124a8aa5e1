''' <summary>
''' Exposes the control's text boxes as string properties, so callers fill and read the form through
''' these members instead of the boxes. Each text property passes straight through to its box with
''' no validation, so the boxes themselves hold the values. The read-only flag is the only value
''' kept in a field.
''' </summary>
Public Class ucLiberacaoCumprimento

    Private mbSomenteLeitura As Boolean
    Public Property SomenteLeitura() As Boolean
        Get
            Return mbSomenteLeitura
        End Get
        Set(ByVal value As Boolean)
            mbSomenteLeitura = value
            ' Only the motive box is locked here; the other boxes keep whatever ReadOnly setting
            ' they already have.
            txtMotivo.ReadOnly = value
        End Set
    End Property

    Public Property Motivo() As String
        Get
            Return txtMotivo.Text
        End Get
        Set(ByVal value As String)
            txtMotivo.Text = value
        End Set
    End Property

    Public Property Processo() As String
        Get
            Return txtCodProceso.Text
        End Get
        Set(ByVal value As String)
            txtCodProceso.Text = value
        End Set
    End Property

    Public Property Tipo() As String
        Get
            Return txtTipo.Text
        End Get
        Set(ByVal value As String)
            txtTipo.Text = value
        End Set
    End Property

    Public Property Situacao() As String
        Get
            Return txtSituacao.Text
        End Get
        Set(ByVal value As String)
            txtSituacao.Text = value
        End Set
    End Property

    Public Property NomeCondutor() As String
        Get
            Return txtNomeCondutor.Text
        End Get
        Set(ByVal value As String)
            txtNomeCondutor.Text = value
        End Set
    End Property

    Public Property CNH() As String
        Get
            Return txtCNH.Text
        End Get
        Set(ByVal value As String)
            txtCNH.Text = value
        End Set
    End Property

End Class
