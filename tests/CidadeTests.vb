''' <summary>
''' Tests the city, the hub that Main opens and whose buttons lead to the other places. Each test
''' starts a fresh game through Jogo.
''' </summary>
Public Class CidadeTests
    Inherits Jogo

    <Fact>
    Sub OInicioAbreACidadeEOInventario()
        Dim abertas As New List(Of String)
        ' The timer ticks while Main runs. It snapshots the open form names, then closes the city
        ' so that Main can finish.
        Using relogio As New Timer With {.Interval = 200}
            AddHandler relogio.Tick,
                Sub()
                    relogio.Stop()
                    abertas.AddRange(Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
                    Aberta(Of cidade)().Close()
                End Sub
            relogio.Start()
            Main()
        End Using
        Assert.Contains("cidade", abertas)
        Assert.Contains("inventário", abertas)
    End Sub

    <Fact>
    Sub OsBotoesAbremSeusLugares()
        ' Each of the four buttons must open its place. The gym has no controls to check, so it is
        ' recognised by its title.
        Dim hub = AbrirCidade()
        Clicar(hub.Button1)
        Assert.NotNull(Aberta(Of padaria)())
        Clicar(hub.Button2)
        Assert.NotNull(Aberta(Of empregos)())
        Clicar(hub.Button3)
        Assert.NotNull(Aberta(Of biblioteca)())
        Clicar(hub.Button4)
        Assert.Equal("Academia", Aberta(Of Academia)().Text)
    End Sub
End Class
