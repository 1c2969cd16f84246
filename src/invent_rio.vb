''' <summary>
''' Inventory window shown beside the city hub; clicking Button1 reveals the book picture and its
''' label only when the shared livrocidade equals -1.
''' </summary>
Public Class inventário
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Any other value, including the starting 0, leaves both controls as they were.
        If livrocidade = -1 Then
            piclivro.Show()
            Label2.Show()
        End If

    End Sub

    Private Sub piclivro_Click(sender As Object, e As EventArgs) Handles piclivro.Click

    End Sub
End Class
