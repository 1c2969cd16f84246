''' <summary>
''' Shared flags; inventário shows the city book only when livrocidade equals -1.
''' </summary>
Module Module1

    '===================================================
    '                  Inventario
    public livrocidade As Integer = 0
    '                  NPC
    public cidade As Integer = 0

End Module
