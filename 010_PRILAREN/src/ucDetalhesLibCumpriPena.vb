' A user control exposes a reason text box and an observation text box through properties. Setting
' the observation also controls whether that box is shown.
#Region " Imports "
Imports JalsaRia
#End Region

Public Class ucDetalhesLibCumpriPena

#Region " Metodos Construtores "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

#Region "Propriedades Publicas"

    Public Property Motivo() As String
        Get
            Return txtMotivo.Text
        End Get
        Set(ByVal Value As String)
            Me.txtMotivo.Text = Value
        End Set
    End Property

    Public Property Observacao() As String
        Get
            Return txtObs.Text
        End Get
        Set(ByVal Value As String)
            Me.txtObs.Text = Value
            ' For example, setting "" hides the box and any other text shows it. The getter still
            ' returns the text while the box is hidden.
            If Me.txtObs.Text <> "" Then
                txtObs.Visible = True
            Else
                txtObs.Visible = False
            End If
        End Set
    End Property

    Public Property MotivoVisivel() As Boolean
        Get
            Return txtMotivo.Visible
        End Get
        Set(ByVal Value As Boolean)
            txtMotivo.Visible = Value
        End Set
    End Property

#End Region

End Class
