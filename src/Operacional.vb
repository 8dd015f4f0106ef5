''' <summary>
''' Loads the accounts-payable rows that FillByHoje returns for today's date into the grid, then
''' shows their sum and today's date. Form load, atualiza and every timer tick repeat the same fill,
''' sum and date steps. SomaProdução reads the grid rows rather than the dataset, so the fill must
''' run before the sum.
''' </summary>
Public Class Operacional
    Dim m_ChildFormNumber As Integer
    Private Sub teste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim dataatual As Date
        ' FormatDateTime returns a date-only string, and assigning it to a Date gives midnight, so
        ' 14:35 becomes 00:00 of the same day.
        dataatual = FormatDateTime(Now, DateFormat.ShortDate)

        Me.TbContasPagarTableAdapter.FillByHoje(Me.DsContasPagar.TbContasPagar, dataatual)

        SomaProdução()
        Dim data As String
        data = Format(Now, "dd/MM/yyyy")
        txtdata.Text = data

    End Sub


    Private Sub TbContasPagarBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Validate()
        Me.TbContasPagarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsContasPagar)

    End Sub

    Sub SomaProdução()

        Try
            Dim total As Decimal
            Dim Linha As DataGridViewRow

            For Each Linha In TbContasPagarDataGridView.Rows
                ' Column 1 is treated as the amount. An empty or non-numeric cell throws, and the
                ' empty Catch then leaves txttotal as it was.
                total = total + Linha.Cells(1).Value
            Next

            txttotal.Text = CStr(total)
            ' For example, a total of 1234.5 is shown as 1,234.50 in the current culture's format.
            txttotal.Text = FormatNumber(txttotal.Text, 2)

        Catch w As Exception
        End Try

    End Sub

    Sub atualiza()

        Dim dataatual As Date
        dataatual = FormatDateTime(Now, DateFormat.ShortDate)

        Me.TbContasPagarTableAdapter.FillByHoje(Me.DsContasPagar.TbContasPagar, dataatual)

        SomaProdução()
        Dim data As String
        data = Format(Now, "dd/MM/yyyy")
        txtdata.Text = data
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim dataatual As Date
            dataatual = FormatDateTime(Now, DateFormat.ShortDate)

            Me.TbContasPagarTableAdapter.FillByHoje(Me.DsContasPagar.TbContasPagar, dataatual)

            SomaProdução()
            Dim data As String
            data = Format(Now, "dd/MM/yyyy")
            txtdata.Text = data


        Catch k As Exception
            ' Stopping the timer while the message box is open keeps later ticks from opening more
            ' error dialogs.
            Timer1.Stop()
            MessageBox.Show(k.Message)
            Timer1.Start()
        End Try
    End Sub

End Class
