''' <summary>The Dubai mission, from Final1 to the closing form.</summary>
Public Class DubaiTests
    Inherits Partida

    <Fact>
    Public Sub IntoTheBank_DoorStairsAndRoofReachTheElevator_WhoseDownLeadsToFinal2()
        ' The elevator is held in a local so that every check below, across both routes, reads the
        ' same default instance.
        Dim elevador = My.Forms.FinalTOP_ElevadorMirrorsEdge
        My.Forms.Final1.Show()
        ' The first route goes through the door: Final1's Button1 hides Final1, then FinalDown's
        ' Button1 hides FinalDown and shows the elevator.
        Clicar(My.Forms.Final1.Button1)
        Assert.False(My.Forms.Final1.Visible)
        Clicar(My.Forms.FinalDown.Button1)
        Assert.False(My.Forms.FinalDown.Visible)
        Assert.True(elevador.Visible)
        ' The elevator is hidden and Final1 is shown again, so the next Visible check proves that
        ' Button2 opened the elevator by itself.
        elevador.Hide()
        My.Forms.Final1.Show()
        Clicar(My.Forms.Final1.Button2)
        Assert.True(elevador.Visible)
        ' Button2 hides Button1, the elevator choice that FimDeJogoTests shows ending the game,
        ' before Button3 goes down to Final2.
        Clicar(elevador.Button2)
        Assert.False(elevador.Button1.Visible)
        Clicar(elevador.Button3)
        Assert.False(elevador.Visible)
        Assert.True(My.Forms.Final2.Visible)
    End Sub

    <Fact>
    Public Sub ShootOut_FourShotsInTime_MoveOnToTheVault()
        My.Forms.Final2.Show()
        ' All four shots are clicked at once, and Esperar then runs the form's timer until Final3
        ' appears, counting the two messages shown while waiting.
        For Each tiro In {My.Forms.Final2.Button1, My.Forms.Final2.Button2, My.Forms.Final2.Button3, My.Forms.Final2.Button4}
            Clicar(tiro)
        Next
        Assert.Equal(2, Esperar(Function() My.Forms.Final3.Visible).Count)
        Assert.False(My.Forms.Final2.Visible)
    End Sub

    <Fact>
    Public Sub ShootOut_TooSlow_EndsTheGame_AndNeverReachesTheVault()
        My.Forms.Final2.Show()
        ' One shot is left unfired, so the timer runs out; an empty OpenForms is the sign that the
        ' game ended.
        For Each tiro In {My.Forms.Final2.Button1, My.Forms.Final2.Button2, My.Forms.Final2.Button3}
            Clicar(tiro)
        Next
        Dim textos = Esperar(Function() Application.OpenForms.Count = 0)
        Assert.Equal({"Vc não foi rápido o suficiente, e morreu. :c", "Game Over"}, textos)
    End Sub

    <Fact>
    Public Sub Vault_ExplodeOrManager_OpenFinal4()
        ' Final4 is hidden before each choice, so its Visible check reflects only that choice.
        For Each escolha In {My.Forms.Final3.Button1, My.Forms.Final3.Button5}
            My.Forms.Final4.Hide()
            My.Forms.Final3.Show()
            Assert.Equal(2, Clicar(escolha).Count)
            Assert.False(My.Forms.Final3.Visible)
            Assert.True(My.Forms.Final4.Visible)
        Next
    End Sub

    <Fact>
    Public Sub Safes_LeadToTheClosingForm_AndMeuJogoEndsTheGame()
        Dim cofres = My.Forms.Final4
        cofres.Show()
        ' Button1 disables itself and reveals PictureBox2, which the last step clicks.
        Clicar(cofres.Button1)
        Assert.False(cofres.Button1.Enabled)
        Assert.True(cofres.PictureBox2.Visible)
        ' Button2 shows six messages, hides the safes and opens the closing form.
        Assert.Equal(6, Clicar(cofres.Button2).Count)
        Assert.False(cofres.Visible)
        Assert.True(My.Forms.Espero_que_tenha_se_divertido.Visible)
        ' The safes are shown again because Button2 hid them; the achievement text is the third
        ' message, index 2, of PictureBox2's click.
        cofres.Show()
        Assert.Equal("Game Over: Você ganhou a conquista 'AQUA.BEBEeGRAVA'", Clicar(cofres.PictureBox2)(2))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub ClosingForm_SairThanksAndEndsTheGame()
        My.Forms.Espero_que_tenha_se_divertido.Show()
        Assert.Equal({"De verdade, obrigado mesmo por jogar ;) este jogo foi inspirado no Hacker Simulador."}, Clicar(My.Forms.Espero_que_tenha_se_divertido.Button1))
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
