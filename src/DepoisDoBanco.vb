''' <summary>
''' In the last bank stage, Button2 ends the game through Application.Exit, which closes every open
''' form. Button1 plays a five-message cutscene before handing over to RioDeJaneiro's default
''' instance.
''' </summary>
Public Class DepoisDoBanco
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você corre pra cima do polizial, mas você não manja das manjaria então o polizial te da um tiro no joelho.", "Assalto ao banco")
        MessageBox.Show("Você nunca mais poderá ser um roubador :c", "Game Over")
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Você pega o patinente do garotinho e sai dando uns trick até sair dozolhos do policial.", "Coitado do menino véi >:(")
        MessageBox.Show("Agora que você tem dinheiro suficiente você pode comprar o fusquinha.", "Noice.")
        ' Each MessageBox.Show blocks until it is dismissed, so these lines always appear one
        ' after another in this order.
        MessageBox.Show("Você gasta todo o seu dinheiro no fusquinha e parte pro Rio de janeiro, foram 16 horas de viajem. Quando você chega lá....", "Imagine uma cutscene")
        MessageBox.Show("Você acha 10 reais no chão e nada de errado acontece :)")
        MessageBox.Show("Mentira, você é assaltado e os maluco leva tudo o q vc tinha.")
        Me.Close()
        RioDeJaneiro.Show()
    End Sub
End Class
