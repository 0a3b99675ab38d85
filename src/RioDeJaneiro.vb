''' <summary>
''' Runs a click-driven money-and-experience game on a single form. The two running totals are kept
''' as numeric text: Label3 holds money and Label4 holds experience. Visual Basic converts that text
''' to a number on every comparison and every arithmetic step. Each job button starts a timer, and
''' that timer's tick handler fills a progress bar one step at a time and pays out when the bar
''' reaches 100. Purchase buttons check the totals, deduct the price, disable themselves and reveal
''' the next job or item, so the unlock order is set by which controls each purchase makes visible.
''' The 5000 purchase leads to Button17, which hands control to the Final1 form.
''' </summary>
Public Class RioDeJaneiro
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Starting a timer that is already running has no extra effect, so repeated clicks do not
        ' speed up the job.
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Increment stops at the bar's Maximum, and the equality check relies on that maximum
        ' being 100, so one payout takes 100 ticks.
        ProgressBar1.Increment(1)
        If ProgressBar1.Value = 100 Then
            ' The bar is reset before the timer stops so the next click starts from zero.
            ProgressBar1.Value = 0
            Timer1.Stop()
            ' The text "5" plus 1 is converted to the number 6 and stored back as "6"; text that
            ' is not numeric would make the conversion throw.
            Label3.Text = Label3.Text + 1
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The comparison is numeric: with "2" the refusal message shows, while with "3" the
        ' purchase goes through and Label3 drops to "0".
        If Label3.Text < 3 Then
            MessageBox.Show("Você não é legal o suficiente pra comprar isso.", "Cool")
        Else
            ' Reveals the job that Button11 and Timer2 drive.
            Button11.Visible = True
            ProgressBar2.Visible = True
            Label10.Visible = True
            Label3.Text = Label3.Text - 3
            ' Disabling the button keeps the price from being charged twice.
            Button5.Enabled = False
            Label6.Text = "Compred"
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Application.Exit()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        My.Computer.Audio.Stop()
    End Sub

    ''' <summary>
    ''' Costs 3 money. It reveals Button16, so the MLG purchase needs this one first.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Label3.Text < 3 Then
            MessageBox.Show("Você não tem dinheiro suficiente pra sofrer com essa piada.", "Que bom!")
        Else
            Label3.Text = Label3.Text - 3
            PictureBox1.Visible = True
            Button4.Enabled = False
            Label12.Text = "Comprado!"
            Button16.Visible = True
            Label20.Visible = True
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' BackgroundLoop returns at once and repeats the clip until Button3 stops it.
        My.Computer.Audio.Play(My.Resources._8_Bit_Dubstep_IV, AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The whole application ends as soon as the message is closed.
        MessageBox.Show("Você achou mesmo que você não se apaixoraria por ela? Você tomou um tapa like a seu madruga e foi preso", "oh.")
        Application.Exit()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Same purchase pattern with a price of 50; the revealed Button13 runs the Timer3 job.
        If Label3.Text < 50 Then
            MessageBox.Show("Você não pode vender seu rim no momento.", "Alecrim Dourado :)")
        Else
            MessageBox.Show("Você vende um rim e consegue comprar o iFone S6.", "Te amo")
            Label3.Text = Label3.Text - 50
            Button6.Enabled = False
            Label14.Text = "Comprado!"
            Button13.Visible = True
            ProgressBar4.Visible = True
            Label15.Visible = True
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The 5000 price gates GroupBox1 and Button17, which is the route to the ending form.
        If Label3.Text < 5000 Then
            MessageBox.Show("Você não tem o dinheiro necessário.")
        Else
            Label3.Text = Label3.Text - 5000
            GroupBox1.Visible = True
            Button17.Visible = True
            Label13.Text = "Comprado"
            Button9.Enabled = False
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Besides starting the job, this reveals Button12, and clicking Button12 ends the
        ' application.
        Timer2.Start()
        Button12.Visible = True
        Label11.Visible = True
        ProgressBar3.Visible = True
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ProgressBar2.Increment(1)
        If ProgressBar2.Value = 100 Then
            Timer2.Stop()
            ' Each completed run pays 53 money and 44 experience, then the timer stays stopped
            ' until the player clicks again.
            Label3.Text = Label3.Text + 53
            ProgressBar2.Value = 0
            Label4.Text = Label4.Text + 44
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Timer3.Start()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ProgressBar4.Increment(1)
        If ProgressBar4.Value = 100 Then
            Timer3.Stop()
            ProgressBar4.Value = 0
            ' Pays 250 money and 65 experience per run, so a balance of "10" becomes "260".
            Label3.Text = Label3.Text + 250
            Label4.Text = Label4.Text + 65
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Timer4.Start()
    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ProgressBar5.Increment(1)
        If ProgressBar5.Value = 100 Then
            ProgressBar5.Value = 0
            Timer4.Stop()
            ' The best-paying stopping job: 400 money and 67 experience per run.
            Label3.Text = Label3.Text + 400
            Label4.Text = Label4.Text + 67
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)
        If Label3.Text <= 119 Then
            MessageBox.Show("Você não tem experiência suficiente.", "Vc é um Ladrão inexperto.")
            If Label3.Text > 119 Then
                Label3.Text = Label3.Text - 120
                Button8.Enabled = False
                Button14.Visible = True
                ProgressBar5.Visible = True
                Label16.Visible = True
                Label17.Text = "Comprado!"
            End If
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs)
        If Label3.Text < 200 & Label4.Text < 100 Then
            MessageBox.Show("Você não tem dinheiro nem experiência suficiente.", "Oh noes :(")

            If Label3.Text > 200 & Label4.Text > 100 Then
                Label3.Text = Label3.Text - 200
                Label4.Text = Label4.Text - 100
                roubador.Start()
                Button10.Enabled = False
                Label18.Text = "Comprado!"
                Button15.Visible = True
                ProgressBar6.Visible = True
                Label19.Visible = True
            End If
        End If
    End Sub


    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' The button is disabled before the timer starts because roubador never stops itself, so
        ' one click is all it takes.
        Button15.Enabled = False
        roubador.Start()
    End Sub

    Private Sub roubador_Tick(sender As Object, e As EventArgs) Handles roubador.Tick
        ProgressBar6.Increment(1)
        ' Unlike the other jobs, this timer keeps running, so the bar refills and pays 50 money
        ' every 100 ticks with no experience.
        If ProgressBar6.Value = 100 Then
            ProgressBar6.Value = 0
            Label3.Text = Label3.Text + 50
        End If
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        ' Priced in experience only: 120 is taken from Label4 and money is left untouched.
        If Label4.Text < 120 Then
            MessageBox.Show("Você não tem Exp suficiente.", "Oh noes")
        Else
            Label4.Text = Label4.Text - 120
            Button8.Enabled = False
            Button14.Visible = True
            ProgressBar5.Visible = True
            Label16.Visible = True
            Label17.Text = "Comprado!"
        End If
    End Sub

    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        ' Or makes both totals required, so 400 money with 150 experience is refused because
        ' experience is below 200.
        If Label3.Text < 350 Or Label4.Text < 200 Then
            MessageBox.Show("Você não tem dinheiro nem Exp Suficiente.", "Porq vc clica sabendo q nao pode comprar?")
        Else
            Label3.Text = Label3.Text - 350
            Label4.Text = Label4.Text - 200
            Button10.Enabled = False
            Label18.Text = "Comprado!"
            Button15.Visible = True
            ProgressBar6.Visible = True
            Label19.Visible = True
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' This button is only reachable after Button4 reveals it, and the purchase swaps
        ' PictureBox1 for PictureBox2.
        If Label3.Text < 70 Then
            MessageBox.Show("u ar not mlg 4 this m9.", "no 420 for u")
        Else
            Label3.Text = Label3.Text - 70
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            Label20.Text = "MLG!"
            Button16.Enabled = False
        End If
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Each MessageBox is modal, so the three messages appear one after another before the form
        ' switches.
        MessageBox.Show("Você chega pra moça e fala:    مرحبا فاتنة")
        MessageBox.Show("Devido a tais palavras sendo ditas com tanta porfeição, ela te deixa entrar no avião de gratis.", "Oi gata = مرحبا فاتنة")
        MessageBox.Show("Chegando lá um maluco joga areia na sua cara, pega sua maleta e sai correndo.", ":D")
        ' This form is hidden before Final1 is shown, so the game continues on that form.
        Me.Hide()
        Final1.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        MessageBox.Show("Que que eu to fazendo da minha vida...", "Não, pera.")
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        MessageBox.Show("Gorillaz - Clint Eastwood")

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        MessageBox.Show("Não tem nenhum cheat aqui, dê o fora daqui...", "Tá ligado meu irmão")
    End Sub
End Class
