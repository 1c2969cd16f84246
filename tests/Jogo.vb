<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts a new game (Module1's variables as they start) and closes its windows at the end.
''' </summary>
Public MustInherit Class Jogo
    Implements IDisposable

    Protected Sub New()
        livrocidade = 0 : convneidecidade = 0 : conversaneide = 0 : segurador = 0
        energia = 0 : inteligencia = 0 : dinheiro = 0 : Fome = 0
        trabalho = "" : profissao = "" : promopadaria = 0
    End Sub

    ''' <summary>Clicks as a player and closes each message box the click opens; returns how many opened.</summary>
    Protected Shared Function Clicar(botao As Button) As Integer
        Dim vistas = Application.OpenForms.Cast(Of Form)().ToList()
        Dim caixas = 0
        Using relogio As New Timer With {.Interval = 50}
            AddHandler relogio.Tick,
                Sub()
                    For Each caixa In Application.OpenForms.Cast(Of Form)().Except(vistas).ToList()
                        vistas.Add(caixa)
                        caixas += 1
                        caixa.Close()
                    Next
                End Sub
            relogio.Start()
            botao.PerformClick()
        End Using
        Return caixas
    End Function

    ''' <summary>The open window of type T, as a click left it.</summary>
    Protected Shared Function Aberta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>Lets the forms' timers tick.</summary>
    Protected Shared Sub Esperar()
        Dim fim = Date.Now.AddMilliseconds(400)
        While Date.Now < fim
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Protected Shared Function AbrirCidade() As cidade
        Dim hub = New cidade
        hub.Show()
        Return hub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each janela In Application.OpenForms.Cast(Of Form)().ToList()
            janela.Close()
        Next
    End Sub
End Class
