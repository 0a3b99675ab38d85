''' <summary>
''' Branch-choice screen: each button shows a story message, then swaps this form for the chosen
''' ending's form through its default instance.
''' </summary>
Public Class Final1

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MessageBox.Show("Você pede pro seu amigo ricão te levar de Helicrosptero até o ultimo andar do teto invertido.")
        ' Hiding rather than closing leaves this form loaded.
        Me.Hide()
        FinalTOP_ElevadorMirrorsEdge.Show()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("Os seguranças estão jogando jogo da velha então eles nao vêem você passar.")
        FinalDown.Show()
        Me.Hide()

    End Sub
End Class
