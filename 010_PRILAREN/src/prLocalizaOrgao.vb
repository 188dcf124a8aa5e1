''' <summary>
''' A traffic body chosen by its code: the code field with its label, the body's name beside it and
''' a button that searches by code or name (JalsaRia's frmLocalizarOrgao).
''' </summary>
Public Class prLocalizaOrgao
    Inherits UserControl

    Private WithEvents txtCodigo As New JalsaRia.prTextBox
    Private ReadOnly pnlCodigo As New Panel
    Private ReadOnly txtNome As New TextBox
    Private WithEvents btnLocalizar As New Button
    Private miTipoOrgao As ObveTra.enTipoOrgao = ObveTra.enTipoOrgao.Todos
    Private msNomeOrgao As String = ""

    Public Sub New()
        txtCodigo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        txtCodigo.Width = 230
        ' The code field keeps a single line 20 high: docked itself in this higher control, the two
        ' set its height in turn (under Mono the AIT tab took minutes to show), so its panel is docked.
        pnlCodigo.AutoSize = True
        pnlCodigo.AutoSizeMode = AutoSizeMode.GrowAndShrink
        pnlCodigo.Dock = DockStyle.Left
        pnlCodigo.Controls.Add(txtCodigo)
        btnLocalizar.Text = "..."
        btnLocalizar.Width = 24
        btnLocalizar.Dock = DockStyle.Left
        txtNome.ReadOnly = True
        txtNome.TabStop = False
        txtNome.Dock = DockStyle.Fill
        Controls.Add(txtNome)
        Controls.Add(btnLocalizar)
        Controls.Add(pnlCodigo)
    End Sub

    Public Property LabelText() As String
        Get
            Return txtCodigo.LabelText
        End Get
        Set(ByVal value As String)
            txtCodigo.LabelText = value
        End Set
    End Property

    Public Property LeftControl() As Integer
        Get
            Return txtCodigo.LeftControl
        End Get
        Set(ByVal value As Integer)
            txtCodigo.LeftControl = value
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return txtCodigo.ReadOnly_
        End Get
        Set(ByVal value As Boolean)
            txtCodigo.ReadOnly_ = value
            btnLocalizar.Enabled = Not value
        End Set
    End Property

    Public Property TipoOrgao() As ObveTra.enTipoOrgao
        Get
            Return miTipoOrgao
        End Get
        Set(ByVal value As ObveTra.enTipoOrgao)
            miTipoOrgao = value
        End Set
    End Property

    ''' <summary>
    ''' The code typed or chosen; 0 when none. Setting it looks up the body's name.
    ''' </summary>
    Public Property CodOrgao() As Long
        Get
            Return CLng(Val(txtCodigo.Text))
        End Get
        Set(ByVal value As Long)
            txtCodigo.Text = IIf(value > 0, CStr(value), "")
            AtualizaNome()
        End Set
    End Property

    Public ReadOnly Property NomeOrgao() As String
        Get
            Return msNomeOrgao
        End Get
    End Property

    Private Sub AtualizaNome()
        msNomeOrgao = ""
        If CodOrgao > 0 AndAlso Not DesignMode Then
            msNomeOrgao = CreateObject("ObveTra.CSitGen").BuscaNomeOrgao(CInt(CodOrgao), miTipoOrgao)
        End If
        txtNome.Text = msNomeOrgao
    End Sub

    Private Sub txtCodigo_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtCodigo.Leave
        Try
            AtualizaNome()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocalizar.Click
        Try
            Dim lCodigo As Long = CodOrgao
            Using oForm As New JalsaRia.frmLocalizarOrgao
                If oForm.CarregaForm(lCodigo, miTipoOrgao) Then CodOrgao = lCodigo
            End Using
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shadows Sub Focus()
        txtCodigo.Focus()
    End Sub

End Class
