''' <summary>
''' Loads the payable-accounts table into a dataset, filters it by a date typed in a toolstrip box,
''' saves edits back to the database, and passes the current account's description and id to a
''' second payment form.
''' </summary>
Public Class FrmBaixaContaPagar

    Private Sub TbContasPagarBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbContasPagarBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the dataset first, otherwise
        ' UpdateAll misses the current row's changes.
        Me.Validate()
        Me.TbContasPagarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsBaixaContasPagar)

    End Sub

    Private Sub FrmBaixaContaPagar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbContasPagarTableAdapter.Fill(Me.DsBaixaContasPagar.TbContasPagar)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MyBase.Dispose()
        Me.Close()
    End Sub

    Private Sub FillByporDataToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' CDate throws on text that is not a date, and the catch shows that message.
            Me.TbContasPagarTableAdapter.FillByporData(Me.DsBaixaContasPagar.TbContasPagar, CDate(Data1ToolStripTextBox.Text))
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Fills the text boxes of the form's default instance with the current record.
        FrmBaixaContasPagar2.Show()
        FrmBaixaContasPagar2.txtdescricao.Text = DescricaoContaTextBox.Text
        FrmBaixaContasPagar2.txtCodigoConta.Text = IdNumeroTextBox.Text
    End Sub
End Class
