''' <summary>
''' Tests the bakery's bread, delivery job and promotion. Thresholds depend on inteligencia and
''' dinheiro, which each test sets directly before clicking. Hiring goes through Contratar, because
''' the delivery and promotion buttons appear only after it.
''' </summary>
Public Class PadariaTests
    Inherits Jogo

    ''' <summary>
    ''' Opens a new city and clicks its first button, then returns the open padaria.
    ''' </summary>
    Private Function AbrirPadaria() As padaria
        Clicar(AbrirCidade().Button1)
        Return Aberta(Of padaria)()
    End Function

    <Fact>
    Sub ComprarPao()
        Dim loja = AbrirPadaria()
        ' Bread costs 2 and adds 1 to Fome, so 3 becomes 1. With 1 left a second buy changes
        ' nothing. At Fome 10 with 2 coins the purchase opens one box and keeps the money.
        dinheiro = 3
        Clicar(loja.Button1)
        Assert.Equal(1, dinheiro)
        Assert.Equal(1, Fome)
        Clicar(loja.Button1)
        Assert.Equal(1, dinheiro)
        Assert.Equal(1, Fome)
        Fome = 10
        dinheiro = 2
        Assert.Equal(1, Clicar(loja.Button1))
        Assert.Equal(2, dinheiro)
    End Sub

    <Fact>
    Sub PedirEmprego()
        Dim loja = AbrirPadaria()
        ' Intelligence 5 is the hiring threshold: at 4, trabalho stays empty and delivery stays
        ' hidden.
        inteligencia = 4
        Clicar(loja.btnemprego)
        Assert.Equal("", trabalho)
        Assert.False(loja.btnentrega.Visible)
        inteligencia = 5
        Clicar(loja.btnemprego)
        Assert.Equal("entregador", trabalho)
        Assert.True(loja.btnentrega.Visible)
    End Sub

    ''' <summary>Gets the job as a player does: "Entregar comida" shows only after it.</summary>
    Private Sub Contratar(loja As padaria)
        ' Callers must first set inteligencia to at least 5, or this assertion fails.
        Clicar(loja.btnemprego)
        Assert.Equal("entregador", trabalho)
    End Sub

    <Fact>
    Sub EntregarComida()
        Dim loja = AbrirPadaria()
        inteligencia = 9
        Contratar(loja)
        ' A delivery at energy 1 pays 2. The promotion button stays hidden at intelligence 9 and
        ' appears at 10, even on a delivery that fails for lack of energy with one box and no pay.
        energia = 1
        Clicar(loja.btnentrega)
        Assert.Equal(2, dinheiro)
        Assert.Equal(0, energia)
        Assert.False(loja.btnpromo.Visible)
        inteligencia = 10
        Assert.Equal(1, Clicar(loja.btnentrega))
        Assert.Equal(2, dinheiro)
        Assert.True(loja.btnpromo.Visible)
        ' Once trabalho is no longer entregador, a delivery pays nothing and the bakery closes.
        trabalho = "pedreiro"
        energia = 1
        Clicar(loja.btnentrega)
        Assert.Equal(2, dinheiro)
        Assert.Null(Aberta(Of padaria)())
    End Sub

    <Fact>
    Sub PedirPromocao()
        Dim loja = AbrirPadaria()
        inteligencia = 17
        dinheiro = 8
        Contratar(loja)
        energia = 1
        Clicar(loja.btnentrega)
        ' Promotion needs intelligence 18 and money 10. The pairs 17/10 and 18/9 each leave
        ' promopadaria at 0, while 18/10 sets it to -1 and hides the button.
        For Each par In {({17, 10}), ({18, 9})}
            inteligencia = par(0)
            dinheiro = par(1)
            Clicar(loja.btnpromo)
            Assert.Equal(0, promopadaria)
        Next
        inteligencia = 18
        dinheiro = 10
        Clicar(loja.btnpromo)
        Assert.Equal(-1, promopadaria)
        Assert.False(loja.btnpromo.Visible)
        ' After promotion, one delivery takes money from 10 to 13 and one bread to 12. Before
        ' promotion a delivery paid 2 and bread cost 2.
        energia = 1
        Clicar(loja.btnentrega)
        Assert.Equal(13, dinheiro)
        Clicar(loja.Button1)
        Assert.Equal(12, dinheiro)
    End Sub

    <Fact>
    Sub SairDoEmpregoVoltaAPadariaAoInicio()
        Dim hub = AbrirCidade()
        Clicar(hub.Button1)
        Dim loja = Aberta(Of padaria)()
        inteligencia = 18
        dinheiro = 10
        Contratar(loja)
        ' Energy 2 covers two deliveries, and the second one shows the promotion button again.
        energia = 2
        Clicar(loja.btnentrega)
        Clicar(loja.btnpromo)
        Clicar(loja.btnentrega)
        Assert.True(loja.btnpromo.Visible)
        ' Quitting at the agency resets the bakery once its timers tick: hiring shows again,
        ' delivery and promotion hide, promopadaria returns to 0, and bread still sells with the
        ' window open.
        Clicar(hub.Button2)
        Clicar(Aberta(Of empregos)().Button2)
        Esperar()
        Assert.True(loja.btnemprego.Visible)
        Assert.False(loja.btnentrega.Visible Or loja.btnpromo.Visible)
        Assert.Equal(0, promopadaria)
        Clicar(loja.Button1)
        Assert.Equal(1, Fome)
        Assert.NotNull(Aberta(Of padaria)())
    End Sub
End Class
