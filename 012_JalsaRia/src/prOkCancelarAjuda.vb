''' <summary>
''' The OK, Cancelar and Ajuda buttons of an edit form. OK only raises OKClick; the form's handler
''' saves and closes. Cancelar raises CancelarClick and then closes the form, unless a handler
''' cancels the closing. Ajuda opens the help of the form's caption. The buttons stand one under
''' the other, or side by side when the control is a bar too low for two of them (the font scaling
''' of a form can leave a designed 75x81 column wider than tall).
''' </summary>
Public Class prOkCancelarAjuda
    Inherits System.Windows.Forms.UserControl

    Public Event OKClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event CancelarClick(ByRef CancelarFechamento As Boolean)

    Private WithEvents btnOK As prButton
    Private WithEvents btnCancelar As prButton
    Private WithEvents btnAjuda As prButton

    Private mbOKEnabled As Boolean = True
    Private mbReadOnly As Boolean = False

    Public Sub New()
        btnOK = New prButton
        btnCancelar = New prButton
        btnAjuda = New prButton
        btnOK.Name = "btnOK"
        btnOK.Text = "OK"
        btnCancelar.Name = "btnCancelar"
        btnCancelar.Text = "Cancelar"
        btnAjuda.Name = "btnAjuda"
        btnAjuda.Text = "Ajuda"
        For Each oBotao As prButton In New prButton() {btnOK, btnCancelar, btnAjuda}
            oBotao.Size = New Size(75, 23)
            oBotao.UseVisualStyleBackColor = True
            Me.Controls.Add(oBotao)
        Next
        Me.Size = New Size(75, 81)
    End Sub

    Public Property OKText() As String
        Get
            Return btnOK.Text
        End Get
        Set(ByVal value As String)
            btnOK.Text = value
        End Set
    End Property

    Public Property CancelarText() As String
        Get
            Return btnCancelar.Text
        End Get
        Set(ByVal value As String)
            btnCancelar.Text = value
        End Set
    End Property

    Public Property OKEnabled() As Boolean
        Get
            Return mbOKEnabled
        End Get
        Set(ByVal value As Boolean)
            mbOKEnabled = value
            btnOK.Enabled = mbOKEnabled And Not mbReadOnly
        End Set
    End Property

    Public Property CancelarEnabled() As Boolean
        Get
            Return btnCancelar.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnCancelar.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' A read-only form shows its data and cannot be confirmed: OK stays disabled while this is
    ''' True.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal value As Boolean)
            mbReadOnly = value
            btnOK.Enabled = mbOKEnabled And Not mbReadOnly
        End Set
    End Property

    Private Sub prOkCancelarAjuda_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim iPos As Integer = 0
        For Each oBotao As prButton In New prButton() {btnOK, btnCancelar, btnAjuda}
            If Me.Height < 2 * oBotao.Height Then
                oBotao.Location = New Point(iPos, 0)
                iPos += oBotao.Width + 6
            Else
                oBotao.Location = New Point(0, iPos)
                iPos += oBotao.Height + 6
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            RaiseEvent OKClick(Me, e)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            Dim bCancelarFechamento As Boolean = False
            RaiseEvent CancelarClick(bCancelarFechamento)
            If Not bCancelarFechamento And Me.ParentForm IsNot Nothing Then
                Me.ParentForm.Close()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAjuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAjuda.Click
        Try
            If goMDI IsNot Nothing AndAlso Me.ParentForm IsNot Nothing Then
                If goMDI.objAjuda IsNot Nothing Then goMDI.objAjuda.TrataAjuda(Me.ParentForm.Text)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
