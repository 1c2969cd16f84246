''' <summary>
''' A library screen where the player spends or recovers energia, gains inteligencia, opens the
''' neide form and searches for a book by typing its title. The counters it changes are not declared
''' in this form, and construcao also changes energia.
''' </summary>
Public Class biblioteca
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each study click turns one energia into one inteligencia. A negative energia matches
        ' neither branch, so the click does nothing.
        If energia > 0 Then
            inteligencia = inteligencia + 1
            energia = energia - 1
        ElseIf energia = 0 Then
            MsgBox("Você está muito cansado")
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Resting caps energia at 10: at 9 it rises to 10, and at 10 only the message shows.
        If energia < 10 Then
            energia = energia + 1
        Else
            MsgBox("você não está cansado")
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim formnova = New neide
        formnova.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim texto1 As String = txtlivro.Text
        ' Only these two exact spellings match, so other casing or extra spaces count as a miss.
        If texto1 = "cidade de avarenge" Or texto1 = "Cidade de Avarenge" Then
            MsgBox("Você encontra um livro muito antigo, mas todas suas páginas estão muito sujas para ler")
            ' Nothing blocks repeated searches, so each correct title adds another point.
            convneidecidade = convneidecidade + 1
            livrocidade = -1

        Else
            MsgBox("você não acha nenhum livro")

        End If
        ' The box is emptied after every search, whether it found a book or not.
        txtlivro.Clear()
    End Sub

    Private Sub txtlivro_TextChanged(sender As Object, e As EventArgs) Handles txtlivro.TextChanged

    End Sub
End Class
