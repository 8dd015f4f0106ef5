' Stands in for PopupNotifier of the NuGet package Tulpep.NotificationWindow, which is not served
' here: only the members the program uses. Popup shows TitleText and ContentText in a small
' window at the bottom right of the screen for three seconds.
Namespace Global.Tulpep.NotificationWindow

    Public Class PopupNotifier
        Public Property TitleText As String
        Public Property ContentText As String

        Public Sub Popup()
            Dim janela As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .TopMost = True,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(400, 100), .BackColor = Color.White}
            Dim conteudo As New Label With {.Text = ContentText, .Dock = DockStyle.Fill, .Padding = New Padding(8)}
            Dim titulo As New Label With {.Text = TitleText, .Dock = DockStyle.Top, .Height = 28, .Padding = New Padding(8, 6, 8, 0),
                .Font = New Font(janela.Font, FontStyle.Bold), .BackColor = Color.SteelBlue, .ForeColor = Color.White}
            janela.Controls.Add(conteudo)
            janela.Controls.Add(titulo)
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            janela.Location = New Point(area.Right - janela.Width - 10, area.Bottom - janela.Height - 10)

            Dim relogio As New System.Windows.Forms.Timer With {.Interval = 3000}
            AddHandler relogio.Tick, Sub()
                                         relogio.Dispose()
                                         janela.Close()
                                     End Sub
            janela.Show()
            relogio.Start()
        End Sub
    End Class

End Namespace
