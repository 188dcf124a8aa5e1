''' <summary>
''' Where prLista puts the buttons that move the selected row up and down. The control's code
''' uses two names for each place, so both stand here with the same value.
''' </summary>
Public Enum enBotoesMovimentoItens
    NaoMostrar = 0
    BotoesInvisiveis = 0
    MostrarNaDireita = 1
    BotoesNaDireita = 1
    MostrarNaEsquerda = 2
    BotoesNaEsquerda = 2
End Enum

''' <summary>
''' Width in pixels of prLista's side buttons; the value is the width itself.
''' </summary>
Public Enum enLarguraBotoesLaterais
    Pequeno = 75
End Enum

''' <summary>
''' Page orientation when prLista prints. Automatico turns the page when the visible columns are
''' wider than a portrait page.
''' </summary>
Public Enum enOrientacaoImpressao
    Automatico = 0
    Retrato = 1
    Paisagem = 2
End Enum

''' <summary>
''' Document typed in a prCPFCNPJ, which sets its mask from it.
''' </summary>
Public Enum enumTipoDocumento
    TextCPF = 0
    TextCGC = 1
End Enum
