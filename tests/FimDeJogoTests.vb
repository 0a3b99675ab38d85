''' <summary>Every scene's losing choice ends the game, closing every form, after its messages.</summary>
Public Class FimDeJogoTests
    Inherits Partida

    <Fact>
    Public Sub LosingChoices_EndTheGame_AfterTheirMessages()
        ' Only the last message of each choice is compared, so earlier messages may change without
        ' failing these checks.
        Perder(My.Forms.BancoFrente.Button2, "Nice try bro :(")
        Perder(My.Forms.DentroDoBanco.Button2, "Vacilão >:(")
        Perder(My.Forms.DepoisDoBanco.Button2, "Você nunca mais poderá ser um roubador :c")
        Perder(My.Forms.Brechó.Button2, "Game Over")
        Perder(My.Forms.FinalDown.Button2, "Clique três vezes em Loja do Jorjão na primeira fase para voltar no início desta missão.")
        Perder(My.Forms.FinalTOP_ElevadorMirrorsEdge.Button1, "Clique três vezes em Loja do Jorjão na primeira fase para voltar no início desta missão.")
        ' Controls(name) searches only the form's direct children, so these buttons must sit
        ' directly on Final3 and not inside a container.
        For Each escolha In {"Button2", "Button3", "Button4", "Button6"}
            Perder(My.Forms.Final3.Controls(escolha), "Game Over")
        Next
        Perder(My.Forms.Final4.Button3, "Caso eu faça mais uma atualização irei colocar as conquistas On-Line, por enquanto vai ficar só na sua imaginação :D")
        Perder(My.Forms.Final4.Button4, "Caso eu faça mais uma atualização irei colocar as conquistas On-Line, por enquanto vai ficar só na sua imaginação :D")
    End Sub

    Private Shared Sub Perder(escolha As Control, ultimaMensagem As String)
        ' Form1 is shown too, so the empty OpenForms check proves that the losing choice closed
        ' every form and not just its own scene. The quit message left by each loss is consumed by
        ' the next Clicar's first pump.
        My.Forms.Form1.Show()
        escolha.FindForm().Show()
        Assert.Equal(ultimaMensagem, Clicar(escolha).Last())
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
