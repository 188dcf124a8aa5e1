''' <summary>
''' Carries one INFRACOES row: Codigo, Abrev and AmparoLegal, the last filled from the Amp_Legal
''' column by InfracaoBD. Fields start at 0 and empty strings. The one-argument constructor sets
''' only Codigo, which is the only value InfracaoRN reads from the items it is given.
''' </summary>
Public Class InfracaoED

    Private miCodigo As Integer = 0
    Private msAbrev As String = ""
    Private msAmparoLegal As String = ""

    Sub New()

    End Sub

    Sub New(ByVal iCodigo As Integer)

        miCodigo = iCodigo

    End Sub

    Public Property Codigo() As Integer
        Get
            Return miCodigo
        End Get
        Set(ByVal Value As Integer)
            miCodigo = Value
        End Set
    End Property

    Public Property Abrev() As String
        Get
            Return msAbrev
        End Get
        Set(ByVal Value As String)
            msAbrev = Value
        End Set
    End Property

    Public Property AmparoLegal() As String
        Get
            Return msAmparoLegal
        End Get
        Set(ByVal Value As String)
            msAmparoLegal = Value
        End Set
    End Property

End Class
