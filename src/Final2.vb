''' <summary>
''' Runs a timed round: loading sets ProgressBar1 to 100 and starts two timers, and each Timer1 tick
''' takes one point off, so the round is lost after 100 ticks of that timer's interval, when both
''' timers stop, two messages show and the application exits. Each of the four buttons hides itself
''' and reveals a paired control, with Button1 revealing LinkLabel1, which opens a web address.
''' Checar polls the four buttons' visibility; once all are hidden it stops both timers, shows two
''' messages, hides this form and opens Final3. Stopping both timers in either outcome keeps the
''' other from firing afterward.
''' </summary>
Public Class Final2
    Private Sub Final2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 100
        Timer1.Start()
        Checar.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(-1)
        If ProgressBar1.Value = 0 Then
            Timer1.Stop()
            Checar.Stop()
            MessageBox.Show("Vc não foi rápido o suficiente, e morreu. :c", "Carambolas :o")
            MessageBox.Show("Game Over", "End Game")
            Application.Exit()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LinkLabel1.Visible = True
        Button1.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label1.Visible = True
        Button2.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label3.Visible = True
        Button4.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Label2.Visible = True
        Button3.Visible = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://site.example/portfolio")
    End Sub

    Private Sub Checar_Tick(sender As Object, e As EventArgs) Handles Checar.Tick
        If Button1.Visible = False And Button2.Visible = False And Button3.Visible = False And Button4.Visible = False Then
            Timer1.Stop()
            Checar.Stop()
            MessageBox.Show("Você consegue eliminar todos os inimigos, surspreendendo até a si mesmo.", "não mim add")
            MessageBox.Show("Após não ter mais ninguém na sala você vai em direção ao Cofre", "102030405060708090100")
            Me.Hide()
            Final3.Show()
        End If
    End Sub
End Class
