Imports System.Transactions

Namespace Util

    Public Class Transacao

        ''' <summary>
        ''' The scope commits only if the caller calls Complete before disposing it; opcao decides
        ''' whether it joins an ambient transaction.
        ''' </summary>
        Public Shared Function CreateTransactionScope(ByVal opcao As TransactionScopeOption, ByVal isolamento As IsolationLevel, ByVal tempoLimite As TimeSpan) As TransactionScope
            Dim opcoes As New TransactionOptions
            opcoes.IsolationLevel = isolamento
            opcoes.Timeout = tempoLimite
            Return New TransactionScope(opcao, opcoes)
        End Function

    End Class

End Namespace
