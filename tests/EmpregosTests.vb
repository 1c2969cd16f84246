''' <summary>
''' Tests becoming a bricklayer through the agency. The city shows btnconstrucao only after its own
''' timers tick, so Esperar runs between each job change and the check on that button.
''' </summary>
Public Class EmpregosTests
    Inherits Jogo

    <Fact>
    Sub PedreiroTrabalhaNaConstrucao()
        Dim hub = AbrirCidade()
        Clicar(hub.Button2)
        Assert.Equal(1, Clicar(Aberta(Of empregos)().Button1))
        Esperar()
        Assert.True(hub.btnconstrucao.Visible)
        Clicar(hub.btnconstrucao)
        Dim obra = Aberta(Of construcao)()
        ' At energy 1, one shift pays 3 and uses up the energy. At 0, a second click opens no box
        ' and pays nothing.
        energia = 1
        Clicar(obra.Button1)
        Assert.Equal(3, dinheiro)
        Assert.Equal(0, energia)
        Assert.Equal(0, Clicar(obra.Button1))
        Assert.Equal(3, dinheiro)
    End Sub

    <Fact>
    Sub SairDoEmpregoFechaAConstrucao()
        Dim hub = AbrirCidade()
        Clicar(hub.Button2)
        Dim agencia = Aberta(Of empregos)()
        Clicar(agencia.Button1)
        Esperar()
        Clicar(hub.btnconstrucao)
        Dim obra = Aberta(Of construcao)()
        ' Quitting opens one box. Once the timers tick the button hides, and working in the
        ' construction window still open opens a box, pays nothing and closes that window.
        Assert.Equal(1, Clicar(agencia.Button2))
        Esperar()
        Assert.False(hub.btnconstrucao.Visible)
        energia = 1
        Assert.Equal(1, Clicar(obra.Button1))
        Assert.Equal(0, dinheiro)
        Assert.Null(Aberta(Of construcao)())
    End Sub
End Class
