''' <summary>
''' Shows user records from a typed dataset loaded when the form opens, lets the user filter them by
''' the login typed in the toolbar, saves grid edits back through the adapter manager, and hides the
''' form on request.
''' </summary>
Public Class FrmConsultaUsuario

    Private Sub FrmConsultaUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TbUserTableAdapter.Fill(Me.DataSet9.TbUser)

    End Sub

    Private Sub TbFuncionarioBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TbUserBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TbUserBindingNavigatorSaveItem.Click
        ' Validation and EndEdit must run first so the row still being edited is committed before
        ' UpdateAll writes the changes.
        Me.Validate()
        Me.TbUserBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet9)
    End Sub

    Private Sub BuscaUsuarioToolStripButton_Click(sender As Object, e As EventArgs) Handles BuscaUsuarioToolStripButton.Click
        Try

            Me.TbUserTableAdapter.BuscaUsuario(Me.DataSet9.TbUser, Me.LoginToolStripTextBox.Text)
        Catch ex As System.Exception
            ' Any query failure is only shown to the user, so the table keeps its earlier
            ' contents.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hide keeps the form instance and its loaded data in memory.
        Me.Hide()
    End Sub
End Class
