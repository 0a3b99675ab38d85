''' <summary>
''' Presents the last choice of a text adventure as button handlers on a Windows Forms window, each
''' telling its outcome through a run of modal message boxes. PictureBox2 and Button3 and Button4
''' end in a game over and call Application.Exit. Button2 instead hands control to the
''' Espero_que_tenha_se_divertido form and hides this one. PictureBox2 only becomes clickable once
''' Button1 has made it visible.
''' </summary>
Public Class Final4


    ''' <summary>
    ''' Makes PictureBox2 visible so its ending can be clicked, since a hidden control receives no
    ''' clicks. Disabling Button1 means this reveal happens once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        PictureBox2.Visible = True
        Button1.Enabled = False
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' MessageBox.Show blocks until the player dismisses it, so these texts appear one after
        ' another. Only after the last one does Application.Exit close every form and end the
        ' program.
        MessageBox.Show("Dentro do MEU JOGO, aparece outros jogos como: Piratas do Canavial, Queria✯Morta e A Queda: UMA EXPLOSÃO EM VENDAS")
        MessageBox.Show("Você fica distraído jogando estes jogos, aí o AQUAman vem e te leva pro fundo do mar e vc morre afogado.")
        MessageBox.Show("Game Over: Você ganhou a conquista 'AQUA.BEBEeGRAVA'", "End Game")
        MessageBox.Show("Caso eu faça mais uma atualização irei colocar as conquistas On-Line, por enquanto vai ficar só na sua imaginação :D", "BTW Flw")
        Application.Exit()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Three short replies play before the ending text. As in the other game-over handlers, the
        ' program exits after the final message.
        MessageBox.Show("¬¬")
        MessageBox.Show("rly??")
        MessageBox.Show("Ok!")
        MessageBox.Show("Você dá um soper assoprão no cofre e consegue pegar uma barra de ouro, mas como você ficou sem energia ela caiu no seu pé a Tia da Cantina veio e te prendeu.")
        MessageBox.Show("Game Over: Você ganhou a conquista 'Vingança da Tia'", "End Game")
        MessageBox.Show("Caso eu faça mais uma atualização irei colocar as conquistas On-Line, por enquanto vai ficar só na sua imaginação :D", "BTW Flw")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' This is the only outcome here that continues the game. After the messages it shows the next
    ''' form and hides this one instead of exiting, so the application keeps running.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você coloca os explosivos que trouxe nos Cofres, eles explodem e o dinheiro se espalha no ar.")
        MessageBox.Show("Você pega o máximo de dinheiro que consegue, você se apressa e pega o elevador para o último andar.")
        MessageBox.Show("Chegando lá você vê um policial apontando uma arma para sua cara. Você olha para o lado e vê o seu amigo te esperando com o Helicóptero.")
        MessageBox.Show("Foi o Assalto perfeito, você se esconde, contrata Hackers para limpar a sua ficha e ninguém nunca mais vê você.")
        MessageBox.Show("Você ganhou a conquista 'Assalto Perfeito'", "1")
        MessageBox.Show("Caso eu faça mais uma atualização irei colocar as conquistas On-Line, por enquanto vai ficar só na sua imaginação :D", "2")
        Espero_que_tenha_se_divertido.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        ' The same pattern as the other endings: a titled narration, the achievement message and a
        ' note, then the program exits.
        MessageBox.Show("Você pega o seu Gameling pra pegar os dinheiro, mas a Ninvento chega e te processa", "Game Lover")
        MessageBox.Show("Game Over: Você ganhou a conquista 'Game Lover'", "End Game")
        MessageBox.Show("Caso eu faça mais uma atualização irei colocar as conquistas On-Line, por enquanto vai ficar só na sua imaginação :D", "BTW Flw")
        Application.Exit()
    End Sub
End Class
