Imports System.Reflection

''' <summary>
''' Plays the game's forms as a player would: clicks, lets their timers run, and answers every
''' MessageBox, recording its text. Under Mono a MessageBox is a form in Application.OpenForms.
''' </summary>
Module Jogador
    Private ReadOnly TextoDaCaixa As FieldInfo =
        GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)

    ''' <summary>Clicks the control, opening its tab first; returns the texts of the messages it showed.</summary>
    Function Clicar(controle As Control) As List(Of String)
        Return Responder(Sub()
                             Dim aba = controle.Parent
                             Do Until aba Is Nothing OrElse TypeOf aba Is TabPage
                                 aba = aba.Parent
                             Loop
                             If aba IsNot Nothing Then DirectCast(aba.Parent, TabControl).SelectedTab = DirectCast(aba, TabPage)
                             If TypeOf controle Is Button Then
                                 DirectCast(controle, Button).PerformClick()
                             Else
                                 GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controle, {EventArgs.Empty})
                             End If
                         End Sub)
    End Function

    ''' <summary>Pumps the form's timers until the condition holds, failing after the time limit.</summary>
    Function Esperar(condicao As Func(Of Boolean), Optional segundos As Integer = 30) As List(Of String)
        Return Responder(Sub()
                             Dim limite = DateTime.Now.AddSeconds(segundos)
                             Do Until condicao()
                                 Assert.True(DateTime.Now < limite, "the game did not get there in time")
                                 Application.DoEvents()
                                 Threading.Thread.Sleep(5)
                             Loop
                         End Sub)
    End Function

    Private Function Responder(acao As Action) As List(Of String)
        Dim textos As New List(Of String)
        Using fechador As New Timer With {.Interval = 20}
            AddHandler fechador.Tick, Sub()
                                          For Each caixa In Application.OpenForms.Cast(Of Form)().Where(Function(f) TextoDaCaixa.DeclaringType.IsInstanceOfType(f)).ToList()
                                              textos.Add(CStr(TextoDaCaixa.GetValue(caixa)))
                                              caixa.Close()
                                          Next
                                      End Sub
            fechador.Start()
            ' Under Mono, Application.Exit leaves a quit message behind that would end the next modal
            ' loop at once; pumping first takes it. A timer of the game may show a message here too.
            Application.DoEvents()
            acao()
        End Using
        Return textos
    End Function
End Module

''' <summary>Each test plays its own game: whatever it leaves open is closed afterwards.</summary>
Public MustInherit Class Partida
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only when the game is still open, so that at most one quit message is left for Responder.
        If Application.OpenForms.Count > 0 Then Application.Exit()
    End Sub
End Class
