''' <summary>
''' Shows company records on a form bound to a dataset: rows are loaded when the form opens, can be
''' filtered by the name typed in the toolbar, and are saved back through the table adapter manager.
''' </summary>
Public Class FrmConsultaEmpresa

    Private Sub TbEmpresaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbEmpresaBindingNavigatorSaveItem.Click
        ' Validate and EndEdit run first so a pending edit is committed to the dataset before
        ' UpdateAll sends the changes to the database.
        Me.Validate()
        Me.TbEmpresaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet11)

    End Sub

    Private Sub FrmConsultaEmpresa_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TbEmpresaTableAdapter.Fill(Me.DataSet11.WelroRenTbEmpresa)

    End Sub

    Private Sub FillByToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByToolStripButton.Click
        Try
            Me.TbEmpresaTableAdapter.FillBy(Me.DataSet11.WelroRenTbEmpresa, Me.NomeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding keeps this form instance and its loaded rows, and showing it again does not rerun
        ' Load.
        Me.Hide()

    End Sub

    Private Sub NomeToolStripLabel_Click(sender As Object, e As EventArgs) Handles NomeToolStripLabel.Click

    End Sub
End Class
