Public Class Form5

    ''' <summary>
    ''' The ticket panel is a device reached over HTTP by MDIprincipal.CarregaPainel. The main
    ''' window keeps the current number in txtEspelhoPainel; Timer4 sends the clock and Timer5 the
    ''' number, taking turns. This screen shows that number, moves it and turns the panel on/off.
    ''' </summary>
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBox1.Checked = MDIprincipal.Timer4.Enabled Or MDIprincipal.Timer5.Enabled
        Atualiza()
        Timer1.Enabled = True
    End Sub

    Sub Atualiza()
        lblSenha.Text = Val(MDIprincipal.txtEspelhoPainel.Text)
        lblHora.Text = Format(Now, "HH:mm")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Atualiza()
    End Sub

    ''' <summary>
    ''' Next / previous ticket. The panel gets the new number on Timer5's next turn.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MDIprincipal.txtEspelhoPainel.Text = Val(MDIprincipal.txtEspelhoPainel.Text) + 1
        Atualiza()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MDIprincipal.txtEspelhoPainel.Text = Val(MDIprincipal.txtEspelhoPainel.Text) - 1
        Atualiza()
    End Sub

    ''' <summary>
    ''' On: Timer4 starts the clock / number turns. Off: both timers stop.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        MDIprincipal.Timer5.Enabled = False
        MDIprincipal.Timer4.Enabled = CheckBox1.Checked
    End Sub
End Class
