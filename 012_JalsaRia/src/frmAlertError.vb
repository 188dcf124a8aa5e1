''' <summary>
''' A modal Windows Forms dialog that shows either an error or a plain alert. Each constructor fills
''' the headline box and the details text, then calls ShowDialog, so the caller's New does not
''' return until the user closes the form. The error constructors pass the exception to MontaErro,
''' which walks the InnerException chain and has PreencheErro append each level's message, source,
''' stack trace and type. msDetalhes keeps that full text, so a double-click can switch between it
''' and the shortened form that ResumeDetalhes builds. When the form is first shown, the details
''' toggle runs once to set the layout.
''' </summary>
Friend Class frmAlertError
    ''' <summary>
    ''' True while txtDetalhes shows the full msDetalhes text. The double-click handler flips it on
    ''' each use.
    ''' </summary>
    Private mbTrajetoCompleto As Boolean = True
    ''' <summary>
    ''' Snapshot of the full details, taken after construction, used to restore the text after it
    ''' has been shortened.
    ''' </summary>
    Private msDetalhes As String = ""

    Public Sub New(ByVal sTituloJanela As String, ByVal ex As Exception)
        InitializeComponent()

        picCancel.Location = New Point(12, 12)
        picCancel.Visible = True
        txtDetalhes.Visible = False

        ' The "Erro: " prefix is added only when the trimmed, upper-cased message does not already
        ' start with "ERRO". For example, "Falha X" becomes "Erro: Falha X", while "erro na
        ' leitura" is kept as is.
        EscreveMensagem(IIf(Not ex.Message.Trim.ToUpper.StartsWith("ERRO", StringComparison.Ordinal), "Erro: ", "") & ex.Message)
        MontaErro(ex)
        ' Must come after MontaErro, because it snapshots the text MontaErro built.
        msDetalhes = txtDetalhes.Text
        Me.Text = sTituloJanela
        Me.ShowDialog()
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal sRotina As String, ByVal iCodErro As Integer, ByVal sMsgErro As String, ByVal sSource As String)
        InitializeComponent()

        txtDetalhes.Visible = False
        EscreveMensagem("Ocorreu um erro na rotina: " & sRotina)
        ' This overload builds one fixed block from the given code, message and source, with no
        ' stack trace.
        txtDetalhes.Text = "--> Mensagem: " & iCodErro.ToString & " - " & sMsgErro & vbCrLf.ToString() & _
                           "--> Origem: " & sSource & vbCrLf.ToString()
        msDetalhes = txtDetalhes.Text

        picCancel.Location = New Point(12, 12)
        picCancel.Visible = True
        Me.Text = sTituloJanela
        Me.ShowDialog()
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal mensagemErro As String, ByVal ex As Exception)
        InitializeComponent()

        picCancel.Location = New Point(12, 12)
        picCancel.Visible = True
        txtDetalhes.Visible = False
        EscreveMensagem(mensagemErro)
        MontaErro(ex)
        msDetalhes = txtDetalhes.Text
        Me.Text = sTituloJanela
        Me.ShowDialog()
    End Sub

    Public Sub New(ByVal sTituloJanela As String, ByVal mensagemAlerta As String)
        InitializeComponent()
        Me.Text = sTituloJanela
        MontaAlert(mensagemAlerta)
        Me.ShowDialog()

    End Sub

    Private Sub MontaAlert(ByVal mensagemAlerta As String)
        txtDetalhes.Visible = False
        btnDetalhes.Visible = False
        EscreveMensagem(mensagemAlerta)
        ' MontaAlert writes nothing to txtDetalhes, so msDetalhes takes whatever the box already
        ' holds at this point.
        msDetalhes = txtDetalhes.Text
        picCancel.Visible = False
        picConfirma.Location = New Point(12, 12)
        picConfirma.Visible = True
    End Sub

    ''' <summary>
    ''' ex is typed Object, so Message, Source, StackTrace and the other members are resolved by
    ''' late binding at run time.
    ''' </summary>
    Private Sub PreencheErro(ByVal ex As Object)
        ' When an outer exception has already been written, a separator and heading are added
        ' before this inner one.
        If txtDetalhes.Text <> "" Then
            txtDetalhes.Text &= vbCrLf.ToString()
            txtDetalhes.Text &= "------- x -------- x -------- x -------" & vbCrLf.ToString()
            txtDetalhes.Text &= "Que recebeu o Erro: " & vbCrLf.ToString()
        End If
        txtDetalhes.Text &= "--> Mensagem: " & ex.Message.Trim & vbCrLf.ToString()
        If ex.Source IsNot Nothing Then
            txtDetalhes.Text &= "--> Origem: " & ex.Source.Trim & vbCrLf.ToString()
        End If
        If ex.StackTrace IsNot Nothing Then
            txtDetalhes.Text &= "--> Trajeto: " & ex.StackTrace.Trim & vbCrLf.ToString()
        End If
        txtDetalhes.Text &= "--> Tipo: " & ex.GetType().ToString()
    End Sub

    ''' <summary>
    ''' Replaces the headline with a friendlier message, then appends the technical details.
    ''' </summary>
    Private Sub PreencheErro(ByVal msg As String, ByVal ex As Object)
        EscreveMensagem(msg)
        Me.PreencheErro(ex)
    End Sub

    Private Sub MontaErro(ByVal ex As Object)

        ' A fault whose code name is "alerta" turns the dialog into a plain alert. Any other fault
        ' is listed and its inner chain is followed.
        If TypeOf ex Is System.ServiceModel.FaultException Then
            If ex.Code.Name.Equals("alerta") Then
                Me.MontaAlert(ex.Message)
            Else
                Me.PreencheErro(ex)
                If ex.InnerException IsNot Nothing Then
                    Me.MontaErro(ex.InnerException)
                End If
            End If
            Exit Sub
        End If

        ' Timeout, out-of-memory and endpoint-not-found each replace the headline and stop here,
        ' so their inner exceptions are not listed.
        If TypeOf ex Is TimeoutException Then
            Me.PreencheErro("O servidor parece não estar respondendo", ex)
            Exit Sub
        End If

        If TypeOf ex Is System.OutOfMemoryException Then
            Me.PreencheErro("Ocorreu um problema de memória no servidor", ex)
            Exit Sub
        End If

        If TypeOf ex Is System.ServiceModel.EndpointNotFoundException Then
            Me.PreencheErro("Servidor indisponível", ex)
            Exit Sub
        End If

        ' Generic case: the recursion lists the chain in order, from outer to inner.
        Me.PreencheErro(ex)
        If ex.InnerException IsNot Nothing Then
            Me.MontaErro(ex.InnerException)
        End If
    End Sub

    Private Sub btnDetalhes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalhes.Click
        ' Anchors are reset to Top|Left first, so the height change below does not drag the
        ' controls while they are being repositioned.
        btnOK.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        btnDetalhes.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        txtMensagem.Anchor = AnchorStyles.Top Or AnchorStyles.Left

        txtMensagem.Size = New Size(txtMensagem.Size.Width, 50)

        ' When the details button is hidden (alert mode), OK moves to the button's X position
        ' instead.
        If btnDetalhes.Visible Then
            btnOK.Location = New Point(btnOK.Location.X, 74)
        Else
            btnOK.Location = New Point(btnDetalhes.Location.X, 74)
        End If

        btnDetalhes.Location = New Point(btnDetalhes.Location.X, 74)

        ' The button caption holds the toggle state: "Detalhes >>" expands the form to 328 pixels,
        ' and anything else collapses it to 138.
        If btnDetalhes.Text.Equals("Detalhes >>") Then
            txtDetalhes.Visible = True
            btnDetalhes.Text = "<< Detalhes"
            Me.Height = 328
            txtMensagem.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

            btnOK.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            btnDetalhes.Anchor = AnchorStyles.Top Or AnchorStyles.Right

        Else
            txtDetalhes.Visible = False
            btnDetalhes.Text = "Detalhes >>"
            Me.Height = 138

            btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            btnDetalhes.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            txtMensagem.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shortens file paths that come before each ".vb". For example, "C:\src\app\frm.vb" becomes
    ''' "C:\...\app\frm.vb", then "C:\...\...\frm.vb". The loop exits when no second backslash
    ''' remains, and the next loop collapses the result to "C:\...\frm.vb".
    ''' </summary>
    Private Sub ResumeDetalhes()
        Dim prox_VB As Integer
        Dim prim_Barra1, prim_Barra2 As Integer
        Dim sTexto As String
        Dim ipos As Integer = -1

        sTexto = msDetalhes
        While True
            prox_VB = sTexto.ToUpper.IndexOf(".VB", ipos + 1)
            prim_Barra1 = sTexto.ToUpper.IndexOf("\", ipos + 1)
            prim_Barra2 = sTexto.ToUpper.IndexOf("\", prim_Barra1 + 1)

            If prox_VB < 0 Or _
                prim_Barra1 < 0 Or _
                prim_Barra2 < 0 Then
                Exit While
            End If

            If prim_Barra2 < prox_VB Then
                sTexto = sTexto.Substring(0, prim_Barra1 + 1) & "..." & sTexto.Substring(prim_Barra2)
                ipos = prim_Barra1 + 1
            Else
                ipos = prox_VB
            End If
        End While
        ' This repeats because a single Replace pass can leave new "\...\...\" runs behind.
        While True
            sTexto = sTexto.Replace("\...\...\", "\...\")
            If sTexto.IndexOf("\...\...\") < 0 Then
                Exit While
            End If
        End While
        ' Also hides the sender and EventArgs parameters in event-handler stack frames.
        sTexto = sTexto.Replace("Object sender", "...")
        sTexto = sTexto.Replace("EventArgs e", "...")
        txtDetalhes.Text = sTexto
    End Sub

    Private Sub txtDetalhes_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDetalhes.MouseDoubleClick
        If mbTrajetoCompleto Then
            Me.ResumeDetalhes()
            mbTrajetoCompleto = False
        Else
            txtDetalhes.Text = msDetalhes
            mbTrajetoCompleto = True
        End If
    End Sub

    ''' <summary>
    ''' Strips trailing characters whose code is 32 or lower, such as spaces, line breaks and
    ''' control characters, before showing the headline.
    ''' </summary>
    Private Sub EscreveMensagem(ByVal sTexto As String)
        Try
            'Limpa os espaços do final
            While sTexto.Length > 0 AndAlso Asc(sTexto.Substring(sTexto.Length - 1)) <= 32
                sTexto = sTexto.Substring(0, sTexto.Length - 1)
            End While
            txtMensagem.Text = sTexto
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Calling the toggle once applies the starting layout of the form.
    ''' </summary>
    Private Sub frmAlertError_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        btnDetalhes_Click(sender, e)
    End Sub

End Class
