' Stand-in for PRInfraStr.Controls.Infracoes.SitLocalizaOrgao (the PRInfraStr framework is not in
' this tree): the field of a government body, by code. The code shows the body's name (the COM
' server's CSitGen, table ORGAOS); the button opens JalsaRia's search of bodies and raises
' Selecionado with the body chosen.
Namespace Controls.Infracoes

    Public Class SitLocalizaOrgao
        Inherits UserControl

        Public Class SelecionadoEventArgs
            Inherits EventArgs
            Public ReadOnly CodOrgao As Integer
            Public Sub New(ByVal iCodOrgao As Integer)
                CodOrgao = iCodOrgao
            End Sub
        End Class

        Public Event Selecionado(ByVal sender As Object, ByVal e As SelecionadoEventArgs)

        Private WithEvents lblTitulo As New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
        Private WithEvents txtCodigo As New TextBox With {.MaxLength = 6}
        Private WithEvents btnLocalizar As New Button With {.Text = "...", .Width = 24}
        Private WithEvents lblNome As New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
        Private miLeftControl As Integer = 100
        Private miCodOrgao As Integer

        Public Sub New()
            Controls.AddRange(New Control() {lblTitulo, txtCodigo, btnLocalizar, lblNome})
            Height = 22
        End Sub

        Public Property LabelText() As String
            Get
                Return lblTitulo.Text
            End Get
            Set(ByVal value As String)
                lblTitulo.Text = value
            End Set
        End Property

        Public Property LeftControl() As Integer
            Get
                Return miLeftControl
            End Get
            Set(ByVal value As Integer)
                miLeftControl = value
                OnResize(EventArgs.Empty)
            End Set
        End Property

        Public Property TipoOrgao As PRInfraStr.Util.Infracoes.TiposDeOrgao

        Public Property [ReadOnly]() As Boolean
            Get
                Return txtCodigo.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                txtCodigo.ReadOnly = value
                btnLocalizar.Enabled = Not value
            End Set
        End Property

        Public Property TabStopBotao() As Boolean
            Get
                Return btnLocalizar.TabStop
            End Get
            Set(ByVal value As Boolean)
                btnLocalizar.TabStop = value
            End Set
        End Property

        ''' <summary>
        ''' The body's code, 0 for none. Setting it shows the body's name (blank when not found).
        ''' </summary>
        Public Property CodOrgao() As Integer
            Get
                Return miCodOrgao
            End Get
            Set(ByVal value As Integer)
                miCodOrgao = value
                txtCodigo.Text = If(value = 0, "", CStr(value))
                lblNome.Text = NomeOrgao(value)
            End Set
        End Property

        Private Function NomeOrgao(ByVal iCodigo As Integer) As String
            If iCodigo = 0 OrElse DesignMode OrElse JalsaRia.CFunGen.pSysComInterno Is Nothing Then Return ""
            Dim oOrgao = PRInfraStr.Util.Infracoes.FunSit.BuscaDadosOrgao(TipoOrgao, iCodigo)
            Return If(oOrgao Is Nothing, "", oOrgao.NomeOrgao)
        End Function

        Private Function TipoCOM() As ObveTra.enTipoOrgao
            Return If(TipoOrgao = PRInfraStr.Util.Infracoes.TiposDeOrgao.OrgaoAutuador, ObveTra.enTipoOrgao.Autuador, ObveTra.enTipoOrgao.Todos)
        End Function

        Private Sub txtCodigo_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtCodigo.Validated
            Dim iCodigo As Integer = CInt(Val(txtCodigo.Text))
            If iCodigo <> miCodOrgao Then
                CodOrgao = iCodigo
                RaiseEvent Selecionado(Me, New SelecionadoEventArgs(iCodigo))
            End If
        End Sub

        Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocalizar.Click
            Try
                Dim lCodigo As Long = miCodOrgao
                Using oForm As New JalsaRia.frmLocalizarOrgao
                    If oForm.CarregaForm(lCodigo, TipoCOM()) Then
                        CodOrgao = CInt(lCodigo)
                        RaiseEvent Selecionado(Me, New SelecionadoEventArgs(miCodOrgao))
                    End If
                End Using
            Catch ex As Exception
                JalsaRia.CFunGen.TrataErro(ex)
            End Try
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            lblTitulo.SetBounds(0, 0, miLeftControl, 20)
            txtCodigo.SetBounds(miLeftControl, 0, 60, 20)
            btnLocalizar.SetBounds(miLeftControl + 62, 0, 24, 20)
            lblNome.SetBounds(miLeftControl + 90, 0, Math.Max(0, Width - miLeftControl - 90), 20)
        End Sub

    End Class

End Namespace
