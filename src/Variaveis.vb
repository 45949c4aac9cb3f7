''' <summary>
''' Holds shared public integer state that any code in the program can read and change, starting at
''' 10 for Dinheiro and zero for the rest.
''' </summary>
Module Variaveis
    'Variaveis numéricas
    Public Dinheiro As Integer = 10
    Public Experiencia As Integer = 0
    'Variaveis nomeadas - para desbloquear
    Public BotSacolas As Integer = 0
    Public BotCyberFurto As Integer = 0
    Public BotHackearSites As Integer = 0
    Public BotHackearPessoas As Integer = 0
    Public BotDDOS As Integer = 0


End Module
