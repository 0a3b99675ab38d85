''' <summary>Every scene's losing choice ends the game, closing every form, after its messages.</summary>
Public Class FimDeJogoTests
    <Fact>
    Public Sub LosingChoices_EndTheGame_AfterTheirMessages()
        Perder(My.Forms.BancoFrente.Button2, "Nice try bro :(")
        Perder(My.Forms.DentroDoBanco.Button2, "Vacilão >:(")
        Perder(My.Forms.DepoisDoBanco.Button2, "Você nunca mais poderá ser um roubador :c")
        Perder(My.Forms.Brechó.Button2, "Game Over")
    End Sub

    Private Shared Sub Perder(escolha As Control, ultimaMensagem As String)
        My.Forms.Form1.Show()
        escolha.FindForm().Show()
        Assert.Equal(ultimaMensagem, Clicar(escolha).Last())
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
