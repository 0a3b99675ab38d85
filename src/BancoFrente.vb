''' <summary>
''' Offers the bank-entrance choice: Button2 shows a message and ends the whole game, while Button1
''' closes this form and opens DentroDoBanco's default instance.
''' </summary>
Public Class BancoFrente
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você taca uma pedra na janela do banco e acerta a cabeça de uma pessoa, os seguranças vêem a situação e atiram com o teaser em vc e você vai preso.", "Assalto ao Banco")
        MessageBox.Show("Nice try bro :(", "Game Over")
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Você entra no banco sem problemas.", "Assalto ao Banco")
        Me.Close()
        DentroDoBanco.Show()
    End Sub
End Class
