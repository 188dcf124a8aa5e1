' Wraps a labelled observation text box with a remaining-characters counter and a validation
' routine. Each text change recomputes the counter as the limit minus the text length and colours
' it red when negative; Valida later reads that same counter back to detect overflow, then checks
' whether an answer is required. MaxLenght and ReadOnly both decide whether the counter is
' visible. Most other properties pass straight through to the inner text box or label.
#Region "Imports"
Imports System.Windows.Forms
Imports JalsaRia.CFunGen
#End Region

Public Class prTextoOBS

#Region "Variáveis"
    ''' <summary>
    ''' Zero or less turns off both the counter and the overflow check in Valida.
    ''' </summary>
    Private miMaxLenght As Integer = 100
    Private mbObrigatorio As Boolean
    Private mbExibeMsgValidacao As Boolean = True
    Private msTooltip As String = ""
#End Region


    Public Sub New()

        ' Clausula de inicialização requerida para o Windows Form Designer.
        Call InitializeComponent()

        ' Inclua quaisquer inicializações após a chamada a InitializeComponent().        
        Try
            ' Shows the full limit as remaining before anything is typed.
            txtQTD.Text = miMaxLenght
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#Region "Propriedades"

    Public Property MaxLenght() As Integer
        Get
            Return miMaxLenght
        End Get
        Set(ByVal value As Integer)
            Try
                miMaxLenght = value

                'Oculta os labels que informam os caracteres restantes
                lblCaracteresRestantes.Visible = (miMaxLenght > 0)
                ' This ignores ReadOnly, so whichever of MaxLenght and ReadOnly is set last
                ' decides whether the counter shows; with a limit of 0 or less the handler call
                ' below leaves txtQTD's old text in place.
                txtQTD.Visible = (miMaxLenght > 0)
                'Valida a quantidade de caracteres restantes para que caso seja feita alguma alteração no MaxLenght
                'no decorrer do código a validação encontre-se ativa
                Call txtOBS_TextChanged()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Overloads Property LabelText() As String
        Get
            Return Me.lblOBS.Text
        End Get
        Set(ByVal sText As String)
            Me.lblOBS.Text = sText
        End Set
    End Property

    Public Overloads Property Text() As String
        Get
            Return Me.txtOBS.Text
        End Get
        Set(ByVal sText As String)
            ' Assigning the text raises TextChanged on txtOBS, so the counter updates as it does
            ' for typed input.
            Me.txtOBS.Text = sText
        End Set
    End Property

    Public Property ExibeMsgValidacao() As Boolean
        Get
            Return mbExibeMsgValidacao
        End Get
        Set(ByVal bValor As Boolean)
            mbExibeMsgValidacao = bValor
        End Set
    End Property

    Public Property NoBorderReadOnly() As Boolean
        Get
            Return txtOBS.NoBorderReadOnly
        End Get
        Set(ByVal bNoBorderReadOnly As Boolean)
            txtOBS.NoBorderReadOnly = bNoBorderReadOnly
        End Set
    End Property

    Public Property TooltipTexto As String
        Get
            Return msTooltip
        End Get
        Set(ByVal value As String)
            msTooltip = value
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            ' The cast reaches the ReadOnly member as defined on prTextBase.
            Return CType(txtOBS, JalsaRia.prTextBase).ReadOnly
        End Get
        Set(ByVal bReadOnly As Boolean)
            'Altera o estado de apenas leitura do campo.
            CType(txtOBS, JalsaRia.prTextBase).ReadOnly = bReadOnly

            'Oculta os labels que informam os caracteres restantes
            lblCaracteresRestantes.Visible = (Not bReadOnly) AndAlso (miMaxLenght > 0)
            txtQTD.Visible = (Not bReadOnly) AndAlso (miMaxLenght > 0)
        End Set
    End Property

    Public Property Obrigatorio() As Boolean
        Get
            Return mbObrigatorio
        End Get
        Set(ByVal bValue As Boolean)
            mbObrigatorio = bValue
        End Set
    End Property
#End Region

#Region "Funções"
    'Valida o preenchimento da observação
    Public Function Valida() As Boolean
        ' Overflow is tested before the required check and each failure returns at once, so a call
        ' shows at most one message; e.g. limit 100 with 103 characters leaves the counter at -3
        ' and fails here.
        Try
            'Valida o estouro do campo observação
            If miMaxLenght > 0 AndAlso Val(txtQTD.Text) < 0 Then
                If mbExibeMsgValidacao Then
                    ' The label text with its colons removed names the field in the message.
                    goGeralPRP.FunGen.Aviso("Campo " & Replace(Me.lblOBS.Text, ":", "") & " ultrapassou o limite de caracteres.", Nothing)
                End If
                ' With ExibeMsgValidacao off the result is still False, only without a message.
                Return False
            End If

            'Valida a obrigatoriedade da observação
            If mbObrigatorio Then
                ' Trim makes whitespace-only text count as empty.
                If txtOBS.Text.Trim = "" Then
                    If mbExibeMsgValidacao Then
                        goGeralPRP.FunGen.Aviso("Campo " & Replace(Me.lblOBS.Text, ":", "") & " é obrigatório.", Nothing)
                    End If
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Eventos"
    'Atualiza a quantidade de caracteres restantes no campo da observação
    Private Sub txtOBS_TextChanged() Handles txtOBS.TextChanged
        Try
            If miMaxLenght > 0 Then
                ' Nothing here stops typing past the limit, so the count can go negative, e.g. 100
                ' - 103 = -3, which turns it red below.
                txtQTD.Text = miMaxLenght - txtOBS.Text.Length

                If Val(txtQTD.Text) < 0 Then
                    txtQTD.ForeColor = Color.Red
                Else
                    txtQTD.ForeColor = System.Drawing.SystemColors.WindowText
                End If
            End If

        Catch ex As Exception
            ' Errors go to TrataErro rather than being rethrown, as this runs from an event and
            ' from the MaxLenght setter.
            Call TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Propriedade"
    Public Property SelectionStart() As Integer
        Get
            Return Me.txtOBS.SelectionStart
        End Get
        Set(ByVal value As Integer)
            Me.txtOBS.SelectionStart = value
        End Set
    End Property

    Public Property SelectionLength() As Integer
        Get
            Return Me.txtOBS.SelectionLength
        End Get
        Set(ByVal value As Integer)
            Me.txtOBS.SelectionLength = value
        End Set
    End Property

    Public Overloads Property SelectedText() As String
        Get
            Return Me.txtOBS.SelectedText
        End Get
        Set(ByVal value As String)
            Me.txtOBS.SelectedText = value
        End Set
    End Property

#End Region

#Region "Eventos"

    Private Sub lblOBS_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOBS.MouseHover
        ' The tooltip appears only once a text has been set; MouseLeave hides it either way.
        If msTooltip <> String.Empty Then
            tooltipObs.Show(msTooltip, lblOBS)
        End If
    End Sub

    Private Sub lblOBS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOBS.MouseLeave
        tooltipObs.Hide(lblOBS)
    End Sub

#End Region
End Class
