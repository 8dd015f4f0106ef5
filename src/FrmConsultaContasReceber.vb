' Lists receivables for the date typed in the toolstrip box, sums the grid's value column into
' txttotal, saves grid edits back and prints the grid as a paged report. Button4 opens a print
' preview whose document first runs Inicio_Impressao, then calls Relatorio once per page until
' RestamLinhas finds no unprinted row. The pages share state through each row's first-cell Tag (0
' unprinted, 1 printed), LinhaAtual and PaginaActual. Resetting that state at BeginPrint lets the
' same document render again when printing from the preview.
Imports System.Drawing.Printing


Public Class FrmConsultaContasReceber

    Private RelatorioTitulo As String '  Título do Relatório
    ''' <summary>
    ''' Recomputed on every page from the margin height, so it depends on the paper and the margins.
    ''' </summary>
    Private LinhasPorPagina As Single
    Private PosicaoDaLinha As Single
    ''' <summary>
    ''' Counts the rows drawn on the current page and is reset to zero at the start of each page.
    ''' </summary>
    Private LinhaAtual As Integer
    ''' <summary>
    ''' Printed in the footer and then incremented, so the footer shows the number of the page being
    ''' drawn.
    ''' </summary>
    Private PaginaActual As Integer
    Private CanetaDaImpressora As New Pen(Color.Black, 1) 'Caneta de impressão com 1 de espessura
    Private FonteNegrito As New Font("Arial", 9, FontStyle.Bold)
    Private FontePeldavio As New Font("Arial", 7, FontStyle.Regular)
    Private FonteTitulo As New Font("Arial", 15, FontStyle.Bold)
    Private FonteRodape As New Font("Arial", 7)
    Private FonteNormal As New Font("Arial", 9)
    ''' <summary>
    ''' Only its height is used, as the vertical step between report rows.
    ''' </summary>
    Private EspacoEntreLinhas As New Font("Arial", 15)

    ''' <summary>
    ''' Validate commits the edit in the active control and EndEdit pushes the current row into
    ''' DsReceber. Only then can UpdateAll write the pending changes to the database.
    ''' </summary>
    Private Sub TbReceberBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TbReceberBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TbReceberBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsReceber)

    End Sub

    Private Sub FrmConsultaContasReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' SomaProdução reads the grid's rows, so it must run after the fill, or the total
            ' would reflect the previous data.
            Me.TbReceberTableAdapter.FillByporData(Me.DsReceber.TbReceber, DataToolStripTextBox.Text)
            SomaProdução()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub FillByporDataToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.TbReceberTableAdapter.FillByporData(Me.DsReceber.TbReceber, DataToolStripTextBox.Text)
            SomaProdução()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Adds the Valor column (cell 3) of every grid row. If any value cannot convert, the
    ''' catch clears txttotal and shows the error.
    ''' </summary>
    Sub SomaProdução()
        Try
            ' soma os valores do datagrid

            Dim Total As Decimal
            For Each col As DataGridViewRow In TbReceberDataGridView.Rows
                ' The cell value is added to the Decimal with late binding. A value that cannot
                ' convert throws, and the catch handles it.
                Total += col.Cells(3).Value
            Next
            Me.txttotal.Text = Total

            ' Rounds to two decimals for display, so a total of 1234.5 is shown with ".50".
            txttotal.Text = FormatNumber(txttotal.Text, 2)

        Catch ex As Exception
            Me.txttotal.Text = ""
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Imprimir_Fornecedores()

        Try
            RelatorioTitulo = "Contas a Receber por Período"
            Dim documento As New Printing.PrintDocument
            ' The handlers are attached before the preview because the preview dialog raises
            ' BeginPrint and PrintPage itself.
            AddHandler documento.PrintPage, AddressOf Relatorio
            AddHandler documento.BeginPrint, AddressOf Inicio_Impressao

            With New PrintPreviewDialog
                .Document = documento
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = RelatorioTitulo
                .ShowDialog()
                .Dispose()
            End With
            documento.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Inicio_Impressao(ByVal sender As Object, ByVal e As Printing.PrintEventArgs)
        For Each ROW As DataGridViewRow In TbReceberDataGridView.Rows
            ' Tag 0 marks a row as not yet printed. A second pass, such as printing from the
            ' preview, would draw no rows unless this reset ran first.
            ROW.Cells(0).Tag = 0
        Next
        PaginaActual = 1 'Jogamos o número de página para 1 devido ao tratamento que é feito para a Pré visualização
    End Sub

    Private Sub Relatorio(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)

        Dim LimiteSuperior As Single = e.MarginBounds.Top
        Dim LimiteDireito As Single = e.MarginBounds.Right
        Dim LimiteInferior As Single = e.MarginBounds.Bottom
        Dim LimiteEsquerdo As Single = e.MarginBounds.Left

        LinhaAtual = 0 'Recomeçamos a contagem das linhas impressas
        '------------- CABEÇALHO ----------------

        ''-------------RODAPÉ ----------------

        'Data / hora de impresão:
        e.Graphics.DrawString("Total a pagar:  " + txttotal.Text, FonteNegrito, Brushes.Black, LimiteDireito - 125, LimiteInferior - 20, New StringFormat())
        ' The footer is drawn below the bottom margin, outside the area used by the rows.
        e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, LimiteInferior + 15, LimiteDireito + 20, LimiteInferior + 15)
        e.Graphics.DrawString("Impresso em " + DateTime.Now.ToString(), FonteRodape, Brushes.Black, LimiteDireito - 135, LimiteInferior + 20, New StringFormat())
        e.Graphics.DrawString("Página : " + CStr(PaginaActual), FonteRodape, Brushes.Black, LimiteEsquerdo + 270, LimiteInferior + 20, New StringFormat())

        e.Graphics.DrawString("WelroRen - Peldavio Solution", FontePeldavio, Brushes.Black, 600, 50, New StringFormat())
        e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, 60, LimiteDireito + 20, 60)
        'Título :
        e.Graphics.DrawString(RelatorioTitulo.ToString, FonteTitulo, Brushes.Blue, LimiteEsquerdo, 80, New StringFormat)
        e.Graphics.DrawString(DataToolStripTextBox.Text, FonteTitulo, Brushes.Blue, 450, 80, New StringFormat)
        Dim pintar As New SolidBrush(Color.LightGray)
        ' The header band sits at a fixed Y of 135, and the row offsets of +65 and +70 below start
        ' after it.
        Dim retangulo As New Rectangle(LimiteEsquerdo - 40, 135, LimiteDireito - 40, 30)
        Dim Reg As New Region(retangulo)
        e.Graphics.FillRegion(pintar, Reg) 'pintura mais pra baixo
        pintar.Dispose()
        Reg.Dispose()
        e.Graphics.DrawRectangle(CanetaDaImpressora, LimiteEsquerdo - 40, 135, LimiteDireito - 40, 30)
        e.Graphics.DrawString("Data", FonteNegrito, Brushes.Black, LimiteEsquerdo - 35, 142, New StringFormat())
        e.Graphics.DrawString("Descrição", FonteNegrito, Brushes.Black, LimiteEsquerdo + 70, 142, New StringFormat())
        e.Graphics.DrawString("Plano de Contas", FonteNegrito, Brushes.Black, LimiteEsquerdo + 357, 142, New StringFormat())
        e.Graphics.DrawString("Valor", FonteNegrito, Brushes.Black, LimiteEsquerdo + 600, 142, New StringFormat())

        ''-------------Parte de itens do relatório? -----------
        LinhasPorPagina = e.MarginBounds.Height / (FonteNormal.GetHeight(e.Graphics)) - 30
        For Each ROW As DataGridViewRow In TbReceberDataGridView.Rows
            ' This loop runs at most once per row, because the row's Tag becomes 1 inside it. When
            ' the page is full, the rows left keep Tag 0 for the next page.
            Do While LinhaAtual < LinhasPorPagina AndAlso ROW.Cells(0).Tag = 0
                ' Example: with a top margin of 100, a step of 25 and LinhaAtual 2, the row is
                ' placed at 150, and its text is drawn at 220.
                PosicaoDaLinha = LimiteSuperior + LinhaAtual * EspacoEntreLinhas.GetHeight(e.Graphics)
                e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, PosicaoDaLinha + 65, LimiteDireito + 20, PosicaoDaLinha + 65)

                Dim data = ROW.Cells(0).Value.ToString
                ' The text is parsed back into a date and shown in the system's short date format.
                data = FormatDateTime(data, DateFormat.ShortDate)
                e.Graphics.DrawString(data, FonteNormal, Brushes.Black, LimiteEsquerdo - 33, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(ROW.Cells(1).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 70, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(ROW.Cells(2).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 357, PosicaoDaLinha + 70, New StringFormat())
                e.Graphics.DrawString(ROW.Cells(3).Value.ToString, FonteNormal, Brushes.Black, LimiteEsquerdo + 600, PosicaoDaLinha + 70, New StringFormat())

                e.Graphics.DrawLine(CanetaDaImpressora, LimiteEsquerdo - 40, PosicaoDaLinha + 65, LimiteDireito + 20, PosicaoDaLinha + 65)

                LinhaAtual += 1
                ' Marking the row here is what stops later pages from printing it again.
                ROW.Cells(0).Tag = 1

            Loop
        Next

        PaginaActual += 1 ' Conta Páginas

        ' Another PrintPage is raised only while some row is still unprinted (Tag 0).
        If RestamLinhas() Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
        '---------Fim de Relatório de fornecedor

    End Sub

    Private Function RestamLinhas() As Boolean
        For Each ROW As DataGridViewRow In TbReceberDataGridView.Rows
            ' The row Tag is compared to 0 with late binding. One unprinted row is enough to
            ' request another page.
            If ROW.Cells(0).Tag = 0 Then Return True
        Next
        Return False
    End Function

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Printing goes through the preview, and the user starts the actual print job from that
        ' dialog.
        Imprimir_Fornecedores()
    End Sub
End Class
