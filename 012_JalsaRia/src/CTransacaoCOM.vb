' Wraps the late-bound object given to the constructor and forwards each member call to it,
' returning its results unchanged; Option Strict Off lets these calls on an Object resolve at run
' time. Cin and Cout expose its input and output fields, whole or by name.
Option Strict Off
Option Explicit On

Public Class CTransacaoCOM
    ''' <summary>
    ''' Set only by the constructor; every member forwards to it.
    ''' </summary>
    Private moTrans As Object
    Public Sub New(ByVal oTrans As Object)
        moTrans = oTrans
    End Sub
    Public Function sWindow() As String
        sWindow = moTrans.sWindow()
    End Function
    Public Function sTransacao() As String
        sTransacao = moTrans.sTransacao()
    End Function
    Public Function sSistema() As String
        sSistema = moTrans.sSistema()
    End Function
    Public Function sJob() As String
        sJob = moTrans.sJob()
    End Function
    Public Function sPrograma() As String
        sPrograma = moTrans.sPrograma()
    End Function
    Public Function bVELTADEX() As Boolean
        bVELTADEX = moTrans.bVELTADEX()
    End Function
    Public Property Cin(Optional ByVal sNomeCampo As Object = Nothing) As Object
        Get
            If sNomeCampo Is Nothing Then
                Cin = moTrans.Cin
            Else
                Cin = moTrans.Cin(sNomeCampo)
            End If
        End Get
        Set(ByVal Value As Object)
            If sNomeCampo Is Nothing Then
                moTrans.Cin = Value
            ElseIf TypeOf Value Is String Or TypeOf Value Is Integer Or TypeOf Value Is Short Or TypeOf Value Is Decimal Or TypeOf Value Is Long Or TypeOf Value Is Double Or TypeOf Value Is Date Or TypeOf Value Is Boolean Then
                moTrans.Cin(sNomeCampo).valor = Value
            Else
                ' Any other value is read through its own valor member, and that is copied instead
                ' of the object itself.
                moTrans.Cin(sNomeCampo).valor = Value.valor
            End If
        End Set
    End Property
    Public Property Cout(Optional ByVal sNomeCampo As Object = Nothing) As Object
        Get
            If sNomeCampo Is Nothing Then
                Cout = moTrans.Cout
            Else
                Cout = moTrans.Cout(sNomeCampo)
            End If
        End Get
        Set(ByVal Value As Object)
            If sNomeCampo Is Nothing Then
                moTrans.Cout = Value
            ElseIf TypeOf Value Is String Or TypeOf Value Is Integer Or TypeOf Value Is Short Or TypeOf Value Is Decimal Or TypeOf Value Is Long Or TypeOf Value Is Double Or TypeOf Value Is Date Or TypeOf Value Is Boolean Then
                moTrans.Cout(sNomeCampo).valor = Value
            Else
                moTrans.Cout(sNomeCampo).valor = Value.valor
            End If
        End Set
    End Property

End Class
