''' <summary>The idle-clicker jobs of Rio de Janeiro. Money is Label3 and Exp is Label4.</summary>
Public Class RioTests
    Inherits Partida

    ''' <summary>
    ''' Each test gets its own instance, whose constructor shows Rio.
    ''' </summary>
    Private ReadOnly Rio As RioDeJaneiro = My.Forms.RioDeJaneiro

    Public Sub New()
        Rio.Show()
    End Sub

    ''' <summary>
    ''' The labels are written directly, so a test can set money and Exp without playing. The
    ''' asserts below rely on the game taking its balances from these texts.
    ''' </summary>
    Private Sub Carteira(dinheiro As Integer, exp As Integer)
        Rio.Label3.Text = dinheiro.ToString()
        Rio.Label4.Text = exp.ToString()
    End Sub

    Private Sub Conferir(dinheiro As Integer, exp As Integer)
        ' Both values are compared as one array, so a failure shows money and Exp together.
        Assert.Equal({dinheiro.ToString(), exp.ToString()}, {Rio.Label3.Text, Rio.Label4.Text})
    End Sub

    <Fact>
    Public Sub Begging_FillsTheBarInAboutFiveSeconds_AndPaysOne()
        Dim inicio = DateTime.Now
        Clicar(Rio.Button1)
        Esperar(Function() Rio.Label3.Text = "1")
        ' The range is loose, 4 to 15 seconds, so a slow machine can still pass a bar meant to
        ' take about five seconds.
        Assert.InRange((DateTime.Now - inicio).TotalSeconds, 4, 15)
        Conferir(1, 0)
    End Sub

    <Fact>
    Public Sub ToothpasteAndPhone_ChargeTheirPrice_AndTheirJobsPay()
        ' Worked numbers: 53 minus the toothpaste's 3 leaves 50; the Button11 job pays 53 and 44
        ' Exp (103, 44); the phone costs 50 (53); the Button13 job pays 250 and 65 Exp (303, 109).
        Carteira(53, 0)
        Clicar(Rio.Button5)
        Conferir(50, 0)
        Clicar(Rio.Button11)
        Esperar(Function() Rio.Label4.Text <> "0")
        Conferir(103, 44)
        Assert.Equal({"Você vende um rim e consegue comprar o iFone S6."}, Clicar(Rio.Button6))
        Conferir(53, 44)
        Clicar(Rio.Button13)
        Esperar(Function() Rio.Label4.Text <> "44")
        Conferir(303, 109)
        Assert.Equal({"Você achou mesmo que você não se apaixoraria por ela? Você tomou um tapa like a seu madruga e foi preso"}, Clicar(Rio.Button12))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Cellbit_CostsThree_ThenMlgReplacesItsPicture()
        ' The Cellbit costs 3 (73 to 70); MLG then costs the remaining 70 and takes PictureBox1's
        ' place.
        Carteira(73, 0)
        Clicar(Rio.Button4)
        Conferir(70, 0)
        Assert.True(Rio.PictureBox1.Visible)
        Assert.True(Rio.Button16.Visible)
        Assert.Equal({"Que que eu to fazendo da minha vida..."}, Clicar(Rio.PictureBox1))
        Clicar(Rio.Button16)
        Conferir(0, 0)
        Assert.False(Rio.PictureBox1.Visible)
        Assert.True(Rio.PictureBox2.Visible)
        Assert.Equal({"Gorillaz - Clint Eastwood"}, Clicar(Rio.PictureBox2))
    End Sub

    <Fact>
    Public Sub Skills_AdwareJobPays_AndTheRoubadorEarnsWithoutClicks()
        ' The adware skill costs 120 Exp, which leaves 0, 0, and its job pays 400 and 67 Exp. The
        ' roubador costs 350 and 200 Exp, disables its starter button, and the money then reaches
        ' 100 with no more clicks.
        Carteira(0, 120)
        Clicar(Rio.Button8)
        Clicar(Rio.Button14)
        Esperar(Function() Rio.Label4.Text <> "0")
        Conferir(400, 67)
        Carteira(350, 200)
        Clicar(Rio.Button10)
        Conferir(0, 0)
        Clicar(Rio.Button15)
        Assert.False(Rio.Button15.Enabled)
        Esperar(Function() Rio.Label3.Text = "100")
    End Sub

    <Fact>
    Public Sub Ticket_ThenDubaiano_HidesRioAndOpensFinal1()
        ' The ticket costs exactly 5000; Button17 then shows three messages, hides Rio and opens
        ' Final1.
        Carteira(5000, 0)
        Clicar(Rio.Button9)
        Conferir(0, 0)
        Assert.Equal(3, Clicar(Rio.Button17).Count)
        Assert.False(Rio.Visible)
        Assert.True(My.Forms.Final1.Visible)
    End Sub

    <Fact>
    Public Sub CityLabelAnswers_AndSairEndsTheGame()
        Assert.Equal({"Não tem nenhum cheat aqui, dê o fora daqui..."}, Clicar(Rio.Label7))
        Clicar(Rio.Button2)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Purchases_RefuseWhenShortOfMoneyOrExp_AndChargeExactlyTheirPrice()
        ' All purchases run in one game in this order, so each later one sees the earlier ones
        ' already bought; reordering changes the state they meet.
        Comprar(Rio.Button5, 3, 0, "Você não é legal o suficiente pra comprar isso.")
        Comprar(Rio.Button4, 3, 0, "Você não tem dinheiro suficiente pra sofrer com essa piada.")
        Comprar(Rio.Button16, 70, 0, "u ar not mlg 4 this m9.")
        Comprar(Rio.Button6, 50, 0, "Você não pode vender seu rim no momento.")
        Comprar(Rio.Button9, 5000, 0, "Você não tem o dinheiro necessário.")
        Comprar(Rio.Button8, 0, 120, "Você não tem Exp suficiente.")
        Comprar(Rio.Button10, 350, 200, "Você não tem dinheiro nem Exp Suficiente.")
    End Sub

    Private Sub Comprar(botao As Button, dinheiro As Integer, exp As Integer, recusa As String)
        ' One wallet is built one coin short and one built one Exp point short, and any wallet
        ' with a negative value is dropped. For Button5 (3, 0) only (2, 0) is tried; for Button10
        ' (350, 200) both are tried.
        For Each falta In {Tuple.Create(dinheiro - 1, exp), Tuple.Create(dinheiro, exp - 1)}.Where(Function(t) t.Item1 >= 0 AndAlso t.Item2 >= 0)
            Carteira(falta.Item1, falta.Item2)
            Assert.Equal({recusa}, Clicar(botao))
            Conferir(falta.Item1, falta.Item2)
            Assert.True(botao.Enabled)
        Next
        ' Paying the exact price must leave 0, 0 and disable the button, so each item can be
        ' bought only once.
        Carteira(dinheiro, exp)
        Clicar(botao)
        Conferir(0, 0)
        Assert.False(botao.Enabled)
    End Sub

    <Fact>
    Public Sub JobTimers_PayOncePerRun_AndResetTheirBar()
        ' Buying the toothpaste, the phone and the adware skill first unlocks the three paid jobs
        ' besides begging.
        Carteira(10000, 120)
        Clicar(Rio.Button5)
        Clicar(Rio.Button6)
        Clicar(Rio.Button8)
        Dim trabalhos = {Rio.Button1, Rio.Button11, Rio.Button13, Rio.Button14}
        Dim barras = {Rio.ProgressBar1, Rio.ProgressBar2, Rio.ProgressBar4, Rio.ProgressBar5}
        For i = 0 To 3
            Carteira(0, 0)
            ' Each bar is started at 98, so its run ends soon after the click.
            barras(i).Value = 98
            Clicar(trabalhos(i))
            Esperar(Function() Rio.Label3.Text <> "0")
            Dim pago = Rio.Label3.Text
            ' After the first payment the test waits another half second, to prove that the run
            ' pays only once and that the bar went back to 0.
            Dim fim = DateTime.Now.AddMilliseconds(500)
            Esperar(Function() DateTime.Now > fim)
            Assert.Equal(pago, Rio.Label3.Text)
            Assert.Equal(0, barras(i).Value)
        Next
    End Sub
End Class
