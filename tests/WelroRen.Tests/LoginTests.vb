Public Class LoginTests
    Inherits ProgramTest

    <Fact>
    Public Sub EmptyFieldIsRefused()
        Ui.Run(Sub()
                   Ui.Messages.Clear()
                   Dim f As New WelroRen.login
                   f.txtlogin.Text = "admin"
                   f.txtsenha.Text = ""
                   f.txtCNPJ.Text = "11222333000181"
                   Ui.Click(f.OK)
                   Assert.Contains("Preencha todos os Campos", Ui.Messages)
                   f.Dispose()
               End Sub)
    End Sub
End Class
