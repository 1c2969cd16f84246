''' <summary>
''' Shared flags; inventário shows the city book only when livrocidade equals -1.
''' </summary>
Module Module1

    '===================================================
    '                  Inventario
    public livrocidade As Integer = 0
    '                  NPC
    public cidade As Integer = 0
    public convneidecidade As Integer = 0
    public conversaneide As Integer = 0
    public segurador As Integer = 0
    '                  Jogador
    public energia As Integer = 0
    public inteligencia As Integer = 0
    public dinheiro As Integer = 0
    public Fome As Integer = 0
    '                  Trabalho
    public trabalho As String = ""
    public profissao As String = ""
    public promopadaria As Integer = 0

    ' The start: the inventory beside the city hub; closing cidade ends the game.
    Sub Main()
        Dim formnova = New inventário
        formnova.Show()
        Application.Run(New cidade)
    End Sub

End Module
