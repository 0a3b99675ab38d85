''' <summary>
''' Offers two choices on a Windows Forms window. Button2 tells a game-over ending in modal message
''' boxes and exits the application. Button1 moves the story on by hiding this form and showing
''' FinalTOP_ElevadorMirrorsEdge.
''' </summary>
Public Class FinalDown

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você decide intervir na discussão.")
        MessageBox.Show("Você chega falando: Q ISSO AE MERMÃO, TÁ TIRANO ONDA? Dái o cara te dá um peteleco na orelha, você vai embora triste e decide nunca mais roubar ninguém")
        MessageBox.Show("Você vira um policial em Dubai, porém acaba morrendo pra um cara que tenta roubar o Banco. Game Over", "End Game")
        ' Before exiting, the last message tells the player how to get back to the start of this
        ' mission.
        MessageBox.Show("Clique três vezes em Loja do Jorjão na primeira fase para voltar no início desta missão.")
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Enquanto você sobe as escadas você escuta muito barulho..... E do nada você é teletransportado pra um elevador :)")
        ' Hiding rather than closing leaves this form's instance in place while the next form
        ' takes over.
        Me.Hide()
        FinalTOP_ElevadorMirrorsEdge.Show()
    End Sub
End Class
