''' <summary>
''' Starts a new record keyed by the current date and time and, if saving it succeeds, opens
''' FrmOrcamentoProdutos prefilled with that date and id. Button2 builds the id, saves it through
''' cr.CadastraIdOrvamento with the user and admin ids shown on MDIprincipal, then closes this form;
''' on failure it warns and stays open.
''' </summary>
Public Class FrmIniciaOrcamento

    Dim cr As New Configuracoes

    Private Sub FrmIniciaOrcamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

        FrmCliente.Show()

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Close()
        MyBase.Dispose()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        txtdata.Text = FormatDateTime(Now(), DateFormat.ShortDate)

        Dim datahora As String = FormatDateTime(Now(), DateFormat.ShortTime)
        Dim idOrcamento, data, hora, Cadastro As String

        data = txtdata.Text

        ' Removing the time's colons and the date's slashes leaves an id made of date digits
        ' followed by time digits.
        datahora = Replace(datahora, ":", "")
        Cadastro = Replace(data, "/", "")


        If MsgBox("", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then

        End If


        Dim Usuaro As String
        Usuaro = MDIprincipal.lblUser.Text


        idOrcamento = Cadastro + datahora + hora

        txtIdClienteHora.Text = idOrcamento

        Dim Admin As String
        Admin = MDIprincipal.lblIdAdmin.Text
        Dim var As Boolean
        var = cr.CadastraIdOrvamento(CDate(data), hora, Usuaro, idOrcamento, Admin)

        If var = True Then

            FrmOrcamentoProdutos.Show()

            ' Copies values only after Show, so the form's controls already exist.
            FrmOrcamentoProdutos.txtdata.Text = txtdata.Text

            FrmOrcamentoProdutos.txtReferenciaid.Text = txtIdClienteHora.Text
            FrmOrcamentoProdutos.BuscaCliente()
            FrmOrcamentoProdutos.BuscaCodigoOrcamento()

            Me.Close()
            MyBase.Dispose()
        Else
            MsgBox("Não Foi Possivel Criar o Orçamento", MsgBoxStyle.Exclamation, "Validação")
        End If


    End Sub

End Class
