''' <summary>
''' Job agency window. The first button hires the player as bricklayer by setting the shared
''' profissao and trabalho, and the second clears both, each with a message box.
''' </summary>
Public Class empregos
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("Agencia: Parabéns, agora você é pedreiro, trabalhe na construção")
        profissao = "Pedreiro"
        trabalho = "pedreiro"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox("Agencia: Tudo bem, você não tem mais emprego")
        profissao = ""
        trabalho = ""
    End Sub
End Class
