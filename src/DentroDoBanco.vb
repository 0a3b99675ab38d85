''' <summary>
''' Inside the bank, Button1 moves on to DepoisDoBanco and Button2 ends the game, each after showing
''' its story text as message boxes.
''' </summary>
Public Class DentroDoBanco
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você prefere prefere arriscar pegar o máximo de dinheiro possível e explode todos os caixas eletrônicos.", "Assalto ao Banco")
        MessageBox.Show("Você se esqueceu do guarda. Ele aponta a arma pra sua cara e te rende. #SolQuadradoComing ", "Assalto ao Banco")
        MessageBox.Show("Vacilão >:(", "Game Over")
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Você chega chegando e explode o Caixa Eletrônico, td mundo fica com medo da sua Nerf q vc comprou na barraquinha e sai correndo.", "Assalto ao Banco")
        MessageBox.Show("Você conseguiu 500 Reals e saiu do banco.", "Assalto ao Banco")
        ' Closing this form before showing the next keeps one stage on screen at a time, and Show
        ' opens DepoisDoBanco's default instance.
        Me.Close()
        DepoisDoBanco.Show()
    End Sub
End Class
