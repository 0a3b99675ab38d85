''' <summary>Jobs of the first phase, Form1, started as the game starts it.</summary>
Public Class InicioTests
    Inherits Partida

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets this field and the
    ''' constructor's Show, as the game starts.
    ''' </summary>
    Private ReadOnly Inicio As Form1 = My.Forms.Form1

    Public Sub New()
        Inicio.Show()
    End Sub

    <Fact>
    Public Sub BankRobbery_DoorOneAtmScooter_LeadToRio()
        ' Button1 hides Form1 before opening the bank front.
        Clicar(Inicio.Button1)
        Assert.False(Inicio.Visible)
        Assert.Equal({"Você entra no banco sem problemas."}, Clicar(My.Forms.BancoFrente.Button1))
        Assert.Equal(2, Clicar(My.Forms.DentroDoBanco.Button1).Count)
        ' DepoisDoBanco's Button1 shows five messages; the last one tells of the robbery, and Rio
        ' then opens.
        Dim textos = Clicar(My.Forms.DepoisDoBanco.Button1)
        Assert.Equal(5, textos.Count)
        Assert.Equal("Mentira, você é assaltado e os maluco leva tudo o q vc tinha.", textos.Last())
        Assert.True(My.Forms.RioDeJaneiro.Visible)
    End Sub

    <Fact>
    Public Sub ThriftShop_OpensBesideForm1_ItsWinningChoiceHidesOnlyItself_AndTheBatmanChoiceEndsTheGame()
        ' Unlike Button1, Button2 leaves Form1 visible beside the thrift shop.
        Clicar(Inicio.Button2)
        Dim brecho = My.Forms.Brechó
        Assert.True(brecho.Visible)
        Assert.True(Inicio.Visible)
        Assert.Equal(2, Clicar(brecho.Button1).Count)
        Assert.False(brecho.Visible)
        Assert.True(Inicio.Visible)
        ' The shop is opened again because its winning choice hid it; Button3 then ends the game
        ' after two messages.
        Clicar(Inicio.Button2)
        Assert.Equal({"Você decide entrar na brechó like a batman. Mas vc quebrou a cara... Literalmente.", "Game Over"}, Clicar(brecho.Button3))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub LojaDoJorjao_ThirdClick_OpensFinal1()
        ' Form1 counts the clicks and acts only when the count equals 3, so clicks one and two
        ' change nothing. A fourth click would not open Final1 again.
        Clicar(Inicio.Label1)
        Clicar(Inicio.Label1)
        Assert.True(Inicio.Visible)
        Clicar(Inicio.Label1)
        Assert.False(Inicio.Visible)
        Assert.True(My.Forms.Final1.Visible)
    End Sub
End Class
