''' <summary>
''' Runs the bakery screen through shared variables: buying bread with dinheiro raises Fome, taking
''' the delivery job sets trabalho, and deliveries trade energia for dinheiro. Deliveries show the
''' promotion button once inteligencia reaches 10. promopadaria = -1 raises delivery pay and cuts
''' the bread price to 1 for an entregador. Timer1 re-offers the job and clears the promotion
''' whenever trabalho is empty.
''' </summary>
Public Class padaria
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Fome stops at 10: from 9, one purchase reaches 10 and later clicks only show the
        ' message.
        If Fome < 10 Then
            If promopadaria = 0 Then
                If dinheiro >= 2 Then
                    dinheiro = dinheiro - 2
                    Fome = Fome + 1
                    Button1.Text = "Comprar pão 2R$"
                End If
            Else
                If trabalho = "entregador" Then
                    If dinheiro >= 1 Then
                        dinheiro = dinheiro - 1
                        Fome = Fome + 1
                        Button1.Text = "Comprar pão 1R$"

                    End If
                Else
                    ' With the promotion set but trabalho no longer "entregador", no bread is sold
                    ' and the form closes.
                    MsgBox("você não trabalha mais aqui,então sem promoção para você, vá embora.")
                    Me.Close()

                End If
            End If
        Else
            MsgBox("Você não está com fome")
        End If

    End Sub

    Private Sub btnemprego_Click(sender As Object, e As EventArgs) Handles btnemprego.Click
        If inteligencia >= 5 Then
            MsgBox("Dono da padaria: Beleza, você é o nosso novo entregador")
            btnentrega.Show()
            btnemprego.Hide()
            profissao = "Entregador"
            ' The lowercase "entregador" is the value every check on this form compares against,
            ' unlike profissao.
            trabalho = "entregador"
        Else
            MsgBox("Dono da padaria: Acho melhor não... estude um pouco mais, ai eu penso melhor")
        End If
    End Sub

    Private Sub btnentrega_Click(sender As Object, e As EventArgs) Handles btnentrega.Click
        If trabalho = "entregador" Then
            ' Pay is 2, or 3 after promotion; each paid delivery costs 1 energia.
            If energia = 0 Then
                MsgBox("você está cansado demais")
            ElseIf promopadaria = -1 Then
                dinheiro = dinheiro + 3
                energia = energia - 1
            Else
                dinheiro = dinheiro + 2
                energia = energia - 1
            End If
            If inteligencia >= 10 Then
                btnpromo.Show()
            End If
        Else
            MsgBox("você não trabalha mais aqui, vá embora")
            Me.Close()
        End If
    End Sub

    Private Sub btnpromo_Click(sender As Object, e As EventArgs) Handles btnpromo.Click
        ' dinheiro is only checked here, never spent.
        If inteligencia >= 18 And dinheiro >= 10 Then
            MsgBox("Tá, você merece")
            promopadaria = -1
            btnpromo.Hide()
        Else
            MsgBox("Não acho que você está pronto!")

        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If trabalho = "" Then
            btnemprego.Show()
            btnentrega.Hide()
            btnpromo.Hide()
            promopadaria = 0
        End If
    End Sub
End Class
