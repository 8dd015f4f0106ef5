''' <summary>
''' Windows Forms screen that loads TbBanco into DataSet12 on open, filters it by toolbar text,
''' saves edits and hides itself.
''' </summary>
Public Class FrmConsultaBancoCliente

    Private Sub TbBancoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbBancoBindingNavigatorSaveItem.Click
        ' Validating and ending the edit first commits the pending cell change to the dataset
        ' before UpdateAll writes it.
        Me.Validate()
        Me.TbBancoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet12)
    End Sub

    Private Sub FrmConsultaBancoCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbBancoTableAdapter.Fill(Me.DataSet12.TbBanco)

    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByToolStripButton.Click
        Try
            ' Any failure is shown in a message box rather than leaving the handler.
            Me.TbBancoTableAdapter.FillBy(Me.DataSet12.TbBanco, Me.BancoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Hiding keeps the form and its loaded data alive.
        Me.Hide()

    End Sub
End Class
