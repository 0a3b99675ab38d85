''' <summary>
''' Offers six choices at the vault, each handled by its own button with no shared state between
''' handlers. Button2, Button3, Button4 and Button6 each show one or more message boxes and then end
''' the program with Application.Exit, so none of them leads further. Button1 and Button5 show their
''' messages and then open Final4 before hiding this form, carrying the sequence on to the next
''' form. Because MessageBox.Show blocks until dismissed, the messages appear in order and the exit
''' or form switch happens only after the player has closed all of them.
''' </summary>
Public Class Final3
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você tenta colocar qualquer senha, o alarme do Cofre é ativado, logo após vem os Mendigos que você roubou e te matam.")
        MessageBox.Show("Game Over", "End Game")
        Application.Exit()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MessageBox.Show("Você tenta assoprar assoprar o cofre mas vc fica sem ar e morre :c", "Jenius")
        MessageBox.Show("Game Over", "End Game")
        Application.Exit()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        MessageBox.Show("Você tenta abrir o cofre com a própria força e seus braços são arrancados violentamente pelo cofre que virou um monstro e.....", "Viajem")
        MessageBox.Show("Ok...Parei, os policiais simplesmente chegam e prendem vc.")
        MessageBox.Show("Game Over", "End Game")
        Application.Exit()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        MessageBox.Show("Você chama ameaça o Gerente para abrir o Cofre, ele consegue abrir o Crofe e sai correndo.")
        MessageBox.Show("Você entra dentro do cofre")
        Final4.Show()
        Me.Hide()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        MessageBox.Show("Game Over", "Jogos_TerrorGame. Em Progresso(WIP).")
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Você explode o cofre bem fácil, mas parece que abalou a estrutura do prédio.", "Vish")
        MessageBox.Show("Mas isso não importa agora, você entrou dentro do cofre.")
        Final4.Show()
        Me.Hide()
    End Sub
End Class
