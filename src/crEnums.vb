' Item takes 1-based positions, and positions count the separators: SAI is 1, INCLUI 3,
' IMPRIME 10; the sort buttons stand one further on (the CR_ members that take a button add the one).
Public Enum crEnumTBBotoes
    cr0Sai = 1
    cr1Inclui = 3
    cr2Edita = 4
    cr3Exclui = 5
    cr4Salva = 6
    cr5Cancela = 7
    cr6Seleciona = 8
    cr7Imprime = 10
    cr8OrdCodigo = 11
    cr9OrdNome = 12
End Enum

Public Enum crEnumTBBotaoStatus
    cr0BotaoInvisivel = 0
    cr1BotaoHabilitado = 1
    cr2BotaoDesabilitado = 2
End Enum
