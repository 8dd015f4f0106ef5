''' <summary>
''' Checks the login form three ways. An empty password is refused with a message, and a password in
''' the wrong case is refused while the main window's id label stays empty and the timer stays off.
''' admin/admin with a punctuated CNPJ fills the id "1" and the name labels, starts Timer1, and
''' leads to the main window showing. Messages and the id label are cleared first so each assertion
''' reflects this attempt.
''' </summary>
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
    <Fact>
    Public Sub GoodPasswordOpensTheMainWindow()
        Ui.Run(Sub()
                   Dim m = Forms.MDIprincipal
                   m.lblIdAdmin.Text = ""
                   m.Hide()
                   Dim f = Forms.login
                   f.txtlogin.Text = "admin"
                   f.txtsenha.Text = "admin"
                   f.txtCNPJ.Text = "11.222.333/0001-81"
                   Ui.Click(f.OK)
                   Assert.Equal("1", m.lblIdAdmin.Text)
                   Assert.Equal("admin", m.lblRespNome.Text)
                   Assert.True(f.Timer1.Enabled)
                   ' The window appears later than the click, so the loop pumps messages for up to
                   ' ten seconds; the timer is then switched off.
                   Dim until = DateTime.Now.AddSeconds(10)
                   While Not m.Visible AndAlso DateTime.Now < until
                       Ui.Pump(100)
                   End While
                   Assert.True(m.Visible)
                   f.Timer1.Enabled = False
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Ui.Run(Sub()
                   Ui.Messages.Clear()
                   Dim m = Forms.MDIprincipal
                   m.lblIdAdmin.Text = ""
                   Dim f As New WelroRen.login
                   f.txtlogin.Text = "admin"
                   f.txtsenha.Text = "ADMIN"
                   f.txtCNPJ.Text = "11222333000181"
                   Ui.Click(f.OK)
                   Assert.Contains("Senha Incorreta", Ui.Messages)
                   Assert.Equal("", m.lblIdAdmin.Text)
                   Assert.False(f.Timer1.Enabled)
                   f.Dispose()
               End Sub)
    End Sub
End Class
