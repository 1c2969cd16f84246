''' <summary>
''' A city hub that opens a new instance of a place form on each click. A timer shows the
''' construction button only while trabalho is "pedreiro".
''' </summary>
Public Class cidade
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim formnova = New padaria
        formnova.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim formnova = New empregos
        formnova.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim formnova = New biblioteca
        formnova.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim formnova = New Academia
        formnova.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any other non-empty job leaves the button as it already is.
        If trabalho = "pedreiro" Then
            btnconstrucao.Show()
        ElseIf trabalho = "" Then
            btnconstrucao.Hide()
        End If
    End Sub

    Private Sub btnconstrucao_Click(sender As Object, e As EventArgs) Handles btnconstrucao.Click
        Dim formnova = New construcao
        formnova.Show()
        ' Hiding it here lasts only until the next tick, which shows it again if the job is still
        ' "pedreiro".
        If trabalho <> "" Then
            btnconstrucao.Hide()
        End If

    End Sub
End Class
