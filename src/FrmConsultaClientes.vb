''' <summary>
''' Lists the admin's customers in a grid that reloads on every keystroke in the name box, and
''' passes the chosen row to FrmCliente for editing. CarregaGV runs on load and on each text change.
''' AbreCliente runs from the button or a double-click: it shows the FrmCliente default instance,
''' copies the row's cells into its fields, enables its Button4 and closes this screen.
''' </summary>
Public Class FrmConsultaClientes

    Private Sub FrmConsultaClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGV()
        txtNome.Focus()
    End Sub

    ''' <summary>
    ''' Customers whose name starts with the text typed, ordered by name; an empty box lists all.
    ''' </summary>
    Sub CarregaGV()
        Dim cr As New Configuracoes
        ' A failed query or a missing column name is caught and ignored, with no message, so the
        ' grid keeps whatever was bound before the failing step.
        Try
            gv.DataSource = cr.ModuloConsultaCliente(txtNome.Text, MDIprincipal.lblIdAdmin.Text).WelroRenTbCliente
            ' The id columns are hidden but stay in the bound rows, and AbreCliente still reads
            ' IdNumero from them.
            gv.Columns("IdNumero").Visible = False
            gv.Columns("IdAdmin").Visible = False
            gv.Columns("Nome").Width = 250
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtNome_TextChanged(sender As Object, e As EventArgs) Handles txtNome.TextChanged
        CarregaGV()
    End Sub

    ''' <summary>
    ''' Opens the selected customer in FrmCliente, whose Alterar button saves the changes under the
    ''' id put in txtID. The whole address goes into txtendereco.
    ''' </summary>
    Sub AbreCliente()
        Dim linha As DataGridViewRow = gv.CurrentRow
        If linha Is Nothing Then
            MsgBox("Selecione um cliente", MsgBoxStyle.Exclamation, "Consulta")
            Exit Sub
        End If

        ' Show runs first, so whatever FrmCliente does while loading happens before these values
        ' are written over it.
        FrmCliente.Show()
        ' A database null in a cell becomes an empty string through ToString.
        FrmCliente.txtID.Text = linha.Cells("IdNumero").Value.ToString
        FrmCliente.txtCpf.Text = linha.Cells("cpf").Value.ToString
        FrmCliente.txtIE.Text = linha.Cells("Rg").Value.ToString
        FrmCliente.txtnome.Text = linha.Cells("Nome").Value.ToString
        FrmCliente.txtendereco.Text = linha.Cells("Endereco").Value.ToString
        FrmCliente.txtbairro.Text = linha.Cells("Bairro").Value.ToString
        FrmCliente.txtcidade.Text = linha.Cells("Cidade").Value.ToString
        FrmCliente.txtuf.Text = linha.Cells("Uf").Value.ToString
        FrmCliente.txtcep.Text = linha.Cells("Cep").Value.ToString
        FrmCliente.txttelefonecomercial.Text = linha.Cells("Telefone1").Value.ToString
        FrmCliente.txttelefonecelular.Text = linha.Cells("telefone2").Value.ToString
        FrmCliente.txtmail.Text = linha.Cells("Email").Value.ToString
        FrmCliente.TXTObs.Text = linha.Cells("Obs").Value.ToString
        ' The birth date is copied only when the cell holds a date, so a null leaves FrmCliente's
        ' date picker at its current value.
        If IsDate(linha.Cells("DataNascimento").Value) Then FrmCliente.txtdatanascimento.Value = linha.Cells("DataNascimento").Value
        FrmCliente.Button4.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AbreCliente()
    End Sub

    Private Sub gv_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellDoubleClick
        AbreCliente()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
