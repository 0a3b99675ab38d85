''' <summary>
''' First phase. As the main form it is hidden, never closed, when a scene takes over.
''' </summary>
Public Class Form1
    Private cliquesNaLoja As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        BancoFrente.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Brechó.Show()
    End Sub

    ''' <summary>
    ''' The third click goes back to the start of the Dubai mission, as the game-over texts tell.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        cliquesNaLoja += 1
        If cliquesNaLoja = 3 Then
            Me.Hide()
            Final1.Show()
        End If
    End Sub
End Class
