''' <summary>
''' Tests for the library window, reached through the city's third button. Each test starts a new
''' game from Jogo, sets the module variables directly, clicks as a player and checks both the
''' variables and how many message boxes each click opened.
''' </summary>
Public Class BibliotecaTests
    Inherits Jogo

    ''' <summary>
    ''' Opens a new city and clicks its third button, then returns the one open biblioteca, or
    ''' Nothing if none opened.
    ''' </summary>
    Private Function AbrirBiblioteca() As biblioteca
        Clicar(AbrirCidade().Button3)
        Return Aberta(Of biblioteca)()
    End Function

    <Fact>
    Sub EstudarTrocaEnergiaPorInteligencia()
        Dim livraria = AbrirBiblioteca()
        ' With energy 1, one study moves the point into intelligence without a message box. A
        ' second study at zero energy opens one box and changes nothing.
        energia = 1
        Assert.Equal(0, Clicar(livraria.Button1))
        Assert.Equal(1, inteligencia)
        Assert.Equal(0, energia)
        Assert.Equal(1, Clicar(livraria.Button1))
        Assert.Equal(1, inteligencia)
        Assert.Equal(0, energia)
    End Sub

    <Fact>
    Sub DescancarVaiAteDezENaoPassa()
        Dim livraria = AbrirBiblioteca()
        ' From 9, one rest reaches the cap of 10 silently. Resting again at 10 opens one box and
        ' leaves energy at 10.
        energia = 9
        Assert.Equal(0, Clicar(livraria.Button2))
        Assert.Equal(10, energia)
        Assert.Equal(1, Clicar(livraria.Button2))
        Assert.Equal(10, energia)
    End Sub

    <Fact>
    Sub ProcurarAchaOLivroSoComONomeDaCidade()
        Dim livraria = AbrirBiblioteca()
        ' The bare town name leaves livrocidade at 0, while the full phrase in either letter case
        ' sets it to -1. The text box is cleared both times.
        livraria.txtlivro.Text = "avarenge"
        Clicar(livraria.Button4)
        Assert.Equal(0, livrocidade)
        Assert.Equal("", livraria.txtlivro.Text)
        For Each nome In {"cidade de avarenge", "Cidade de Avarenge"}
            ' Reset on each pass so that the second spelling must find the book itself rather than
            ' inherit -1.
            livrocidade = 0
            livraria.txtlivro.Text = nome
            Clicar(livraria.Button4)
            Assert.Equal(-1, livrocidade)
            Assert.Equal("", livraria.txtlivro.Text)
        Next
    End Sub

    <Fact>
    Sub ConversarComADonaNeide()
        Clicar(AbrirBiblioteca().Button3)
        Dim vizinha = Aberta(Of neide)()
        Assert.NotNull(vizinha.PictureBox1.Image)
        ' Before the book is found, two talks each open a box, the third opens none, and the list
        ' offers nothing to give.
        Assert.Equal(1, Clicar(vizinha.Button1))
        Assert.Equal(1, Clicar(vizinha.Button1))
        Assert.Equal(0, Clicar(vizinha.Button1))
        Assert.Empty(vizinha.ComboBox1.Items)
        livrocidade = -1
        Clicar(vizinha.Button1)
        Clicar(vizinha.Button1)
        Assert.Equal({"Livro da cidade"}, vizinha.ComboBox1.Items.Cast(Of String)())
        vizinha.ComboBox1.SelectedIndex = 0
        Assert.Equal(1, Clicar(vizinha.Button1))
    End Sub

    <Fact>
    Sub AtualizarMostraOLivroSoDepoisDeAchado()
        ' Built directly, without Main, so Button1 refreshes what the inventory shows.
        Dim mochila = New inventário
        mochila.Show()
        Clicar(mochila.Button1)
        Assert.False(mochila.piclivro.Visible Or mochila.Label2.Visible)
        livrocidade = -1
        Clicar(mochila.Button1)
        Assert.True(mochila.piclivro.Visible And mochila.Label2.Visible)
    End Sub
End Class
