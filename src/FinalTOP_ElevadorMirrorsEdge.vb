''' <summary>
''' Handles the elevator scene. Button1 ends the game and exits. Button2 tells of the descent and
''' swaps the visible buttons so that only Button3 remains. Button3 then leaves for the Final2 form.
''' </summary>
Public Class FinalTOP_ElevadorMirrorsEdge

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Você manda o elevador ir pra cima, mas não tem mais andar pra cima.... Então ele EXPLODE")
        MessageBox.Show("Mentira, o elevador vai subindo até vc chegar no espaço e morrer por falta de O2")
        MessageBox.Show("Game Over", "End Game")
        MessageBox.Show("Clique três vezes em Loja do Jorjão na primeira fase para voltar no início desta missão.")
        Application.Exit()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você manda o elevador ir pra baixo, e enquanto ele está descendo você escuta um som de pessoas correndo e uma gritaria intensa.")
        ' Hiding both direction buttons keeps the player from choosing again after the descent.
        ' Showing Button3 makes it the only way forward.
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = True


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Hides this form and shows Final2, so the story moves on without ending the application.
        Me.Hide()
        Final2.Show()
    End Sub
End Class
