''' <summary>
''' Paid construction work: each click while trabalho is "pedreiro" turns one energia into 3
''' dinheiro, and any other job closes the form.
''' </summary>
Public Class construcao
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If trabalho = "pedreiro" Then
            ' At zero energia the click does nothing and shows no message.
            If energia > 0 Then
                dinheiro = dinheiro + 3
                energia = energia - 1
            End If
        Else
            MsgBox("você não trabalha mais aqui, vá embora")
            Me.Close()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub
End Class
