' ProcessoPenalidadeED holds three public string fields, and ListaProcessoPenalidade wraps an
' array of them.
Option Explicit On
Imports System
Imports ZALVORO.CGpnGen
Public Class ProcessoPenalidadeED
    Public codProcessoPenalidade As String
    Public descricaoTipoProcesso As String
    Public situacaoProcesso As String
End Class

Public Class ListaProcessoPenalidade
    Public lista() As ProcessoPenalidadeED
End Class
