''' <summary>
''' Presents three choices at the thrift shop as chains of modal message boxes, each waiting to be
''' dismissed before the next appears. Button1 is the only branch that does not end the game.
''' </summary>
Public Class Brechó

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você entra no prédio abandonado e ele desaba.", "Eita")
        MessageBox.Show("Porém você não morre", "Ufa!")
        MessageBox.Show("Mentira, morreu sim, ninguém sobreviveria nessa situação.", "Trololo")
        MessageBox.Show("Game Over")
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Você entra na brechó sem problemas.")
        MessageBox.Show("Eu não sei denhar como vc pode ver, principalmente uma brechó, entao vc só entra lá pega os dinhero e vaza, flw", "Mentira, é porq to com preguiça ;-;")
        ' Hides rather than closes, so this instance stays loaded, and no next form is opened from
        ' here.
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MessageBox.Show("Você decide entrar na brechó like a batman. Mas vc quebrou a cara... Literalmente.")
        MessageBox.Show("Game Over")
        Application.Exit()
    End Sub

End Class
