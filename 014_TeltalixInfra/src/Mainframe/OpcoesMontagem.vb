Namespace Mainframe

    ' -----------------------------------------------------------------------------
    ' Opções de montagem do bloco ED e mensagem de envio
    ' -----------------------------------------------------------------------------
    <Flags()> _
    Public Enum OpcoesMontagem As Short
        Nenhuma = 0
        ''' <summary>
        ''' Flag values combine with Or; 3 turns on both validations at once.
        ''' </summary>
        ValidaMensagemMenorED = 1
        ValidaMensagemMaiorED = 2
    End Enum

End Namespace
