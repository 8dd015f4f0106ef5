''' <summary>
''' Form that fills WelroRenTbSaldoMensalista through its table adapter when loaded, and closes
''' itself when Button1 is clicked.
''' </summary>
Public Class RelacaoCliente

    Private Sub RelacaoCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbSaldoMensalistaTableAdapter.Fill(Me.DsSaldoMensalista.WelroRenTbSaldoMensalista)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
