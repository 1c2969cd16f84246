''' <summary>
''' Advances a shared conversation counter on each Button1 click and shows Neide's matching line. It
''' then answers the "Livro da cidade" choice in ComboBox1, and adds that choice once livrocidade is
''' -1.
''' </summary>
Public Class neide
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The counter is never reset, so only clicks one and two show a greeting.
        conversaneide = conversaneide + 1
        If conversaneide = 1 Then
            MsgBox("Óla querido, acho que não nós conhecemos, meu nome é Neide, então pode me chamar de Dona Neide, caso precise de alguma coisa, ou só queira conversar, vou estar aqui.")
        End If
        If conversaneide = 2 Then
            MsgBox("Você deve ser novo na cidade né? Então você tem que ir no Bar do Centro, ele é tão velho quanto a própria cidade, mas continua incrivel, se você passar por lá, fale para o Roger que eu mandei um oi.")
        End If
        If ComboBox1.Text = "Livro da cidade" Then
            MsgBox("Nossa! Você encontrou o livro da história da cidade, não vejo esse livro a décadas, sei que ele está bem sujo, pensando bem, sei que a versão orignal do livro está bem preservada, porém não me lembro bem a onde ela está.")
        End If
        ' segurador goes from 0 to 1, so the item is added once; it is added after the ComboBox1
        ' check, so answering it takes a later click.
        If livrocidade = -1 And segurador = 0 Then
            ComboBox1.Items.Add("Livro da cidade")
            segurador = segurador + 1
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
