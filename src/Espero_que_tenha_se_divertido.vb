''' <summary>
''' Closing screen of the game: one button thanks the player and ends the game, while the label and
''' the other button each open a web address through the system shell.
''' </summary>
Public Class Espero_que_tenha_se_divertido

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("De verdade, obrigado mesmo por jogar ;) este jogo foi inspirado no Hacker Simulador.", "Valeu!!")
        ' Exits the whole application, closing every open form, not just this one.
        Application.Exit()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        MessageBox.Show("Pra vc que não entendeu, vou abrir um link pra você.", "É um vídeo.")
        System.Diagnostics.Process.Start("https://youtu.be/AKrpG_Ff3Ek?t=8m41s")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("https://obbefen.wix.com/lormeren")
    End Sub
End Class
