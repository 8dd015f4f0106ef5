''' <summary>
''' Lists service orders between the two date boxes, filtered by the txtOS text and the admin code
''' on MDIprincipal, and sums column 15 of the listed rows into TextBox1. Each time a cell of the
''' orders grid becomes current, the second grid reloads with that order's items, and the order's
''' total, subtotal and discount are copied into text boxes. Button12 checks for an open cash
''' register for today, or offers to open one. It then feeds every item row to FrmBalcao and closes
''' this form. Register lookups go through the shared cr instance, whose g-fields ResultadoTrue
''' reads right after each lookup.
''' </summary>
Public Class FrmOrdemServicoConsulta
    Dim cr As New Configuracoes
    ''' <summary>
    ''' Read once when the form is created, so a label text that CInt cannot convert throws during
    ''' construction.
    ''' </summary>
    Dim IdResp As Integer = CInt(MDIprincipal.lblReferenciaCaixa.Text)
    ''' <summary>
    ''' Today in dd/MM/yyyy, fixed when the form is created and later passed to CadastraAbreCaixa.
    ''' DATAHOJE holds the same day as ddMMyyyy.
    ''' </summary>
    Dim SegundaData As String = Format(Now, "dd/MM/yyyy")
    Dim NomeCaixa, DataSistema, flgStatusCaixa, horaSistema, idNumero As String
    Dim DATAHOJE As String = Format(Now, "ddMMyyyy")
    Dim ValorPagamento, subtracao, buscaSaldo As String
    Dim resultado As Boolean
    Dim Cliente As String
    Dim total As Decimal
    Dim ValorCliente As String
    Private Sub FrmOrdemServicoConsulta_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The grid fills as soon as the form loads, using whatever the date and order boxes hold
        ' at that moment.
        carregagrid()
    End Sub
    Sub carregagrid()
        Try
            Dim t, t2, t3 As String
            t = data1.Text
            t2 = data2.Text
            t3 = txtOS.Text

            Dim cl As New Configuracoes
            Dim COD As String = MDIprincipal.lblIdAdmin.Text
            With Me.gv

                ' A date that CDate cannot parse, or any failed query, is caught below. The grid
                ' and totals are then cleared and the user is told.
                .DataSource = cl.BuscaOrdemServiço(CDate(t), CDate(t2), t3, COD).WelroRentbReciboImpresso
                ' Widths and headers are set by position, so they depend on the column order of
                ' the query result. With fewer than 17 columns, Columns(16) throws and the catch
                ' clears everything.
                .Columns(0).Width = 40
                .Columns(0).HeaderText = "Id"
                .Columns(1).Width = 100
                .Columns(1).HeaderText = "Controle"

                .Columns(2).Width = 210

                .Columns(2).HeaderText = "Cliente"
                .Columns(3).Width = 100
                .Columns(4).Width = 100
                .Columns(5).Width = 250
                .Columns(6).Width = 100
                .Columns(7).Width = 100
                .Columns(8).Width = 100
                .Columns(9).Width = 70
                .Columns(9).HeaderText = "Data"
                .Columns(10).Width = 70
                .Columns(11).Width = 150
                .Columns(12).Width = 70
                .Columns(12).HeaderText = "Desc"
                .Columns(13).Width = 70
                .Columns(14).Width = 200
                .Columns(16).Width = 150
                .Columns(16).HeaderText = "Serviço"
            End With

            ' Totals are summed only after binding. lbltotal shows a row count, not a money value.
            SomaProdução()
            lbltotal.Text = gv.Rows.Count.ToString

        Catch ex As Exception
            gv.DataSource = Nothing
            lbltotal.Text = "0"
            TextBox1.Text = FormatNumber(0, 2)
            MsgBox("Erro ao consultar as ordens de serviço: " & ex.Message, vbExclamation, "Consulta")
        End Try
    End Sub 'Populador do datagridview

    ''' <summary>
    ''' Adds column 15 over every orders row and shows it with two decimals, so 10.5 and 4 give
    ''' 14.50 in the current culture's format. Any exception leaves TextBox1 as it was.
    ''' </summary>
    Sub SomaProdução()
        Dim soma As Decimal
        Try
            For Each Dr As DataGridViewRow In gv.Rows
                ' A null or non-numeric total cell is left out of the sum.
                If IsNumeric(Dr.Cells(15).Value) Then soma += CDec(Dr.Cells(15).Value)
            Next
            TextBox1.Text = FormatNumber(soma, 2)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        carregagrid()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dispose()
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Sub carregagridProdutos()
        Try

            Dim cl As New Configuracoes
            Dim COD As String = MDIprincipal.lblIdAdmin.Text
            ' The current row's column 19 selects the items. With no current row this throws, and
            ' the items grid and totals are cleared.
            Dim Linha As String = gv.CurrentRow.Cells(19).Value.ToString
            With Me.DataGridView1

                .DataSource = cl.BuscaOrdemServiçoProduto(Linha).WelroRentbReciboImpressoProdutos
                .Columns(0).Width = 40
                .Columns(0).HeaderText = "Id"
                .Columns(1).Width = 70
                .Columns(2).Width = 150
                .Columns(3).Width = 250

            End With
            Linha = gv.CurrentRow.Cells(19).Value.ToString
            ' Column 15 is the same total that SomaProdução adds up, while columns 12 and 14 fill
            ' the subtotal and discount boxes that ResultadoTrue and IrCAIXA later read.
            txttotalOSRegistrado.Text = gv.CurrentRow.Cells(15).Value.ToString
            Me.txtSubTotal.Text = gv.CurrentRow.Cells(12).Value.ToString
            Me.txtDesconto.Text = gv.CurrentRow.Cells(14).Value.ToString


        Catch ex As Exception
            DataGridView1.DataSource = Nothing
            txttotalOSRegistrado.Text = ""
            Me.txtSubTotal.Text = ""
            Me.txtDesconto.Text = ""
        End Try
    End Sub 'Populador do datagridview
    Private Sub gv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellContentClick

    End Sub

    Private Sub gv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles gv.CellEnter
        ' Moving between cells of the same row reloads that row's items again.
        carregagridProdutos()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles txtDesconto.TextChanged

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        BuscaDataCaixa()
    End Sub
    ''' <summary>
    ''' Looks up a register for today's ddMMyyyy date, the IdResp reference and the admin code. Only
    ''' a True result goes on to ResultadoTrue. Otherwise the click does nothing.
    ''' </summary>
    Sub BuscaDataCaixa()
        Dim codaadm As String = MDIprincipal.lblIdAdmin.Text

        DataSistema = Format(Now, "ddMMyyyy")
        resultado = cr.BuscaCaixaAbertoNOVO(DataSistema, IdResp, codaadm)
        If resultado = True Then
            ResultadoTrue()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Reads the register found by the latest lookup on cr. The counter path runs only if its
    ''' status flag does not equal True and its date equals today's ddMMyyyy. A register from
    ''' another day, or one flagged True, falls through to the prompt to open a new one.
    ''' </summary>
    Sub ResultadoTrue()

        NomeCaixa = cr.gNomeCaixa
        DataSistema = cr.gIdDataCaixa
        Dim flgStatusCaixa As String = cr.gFlgStatusCaixa
        horaSistema = cr.ghoraCaixa
        Dim idNumero As String = cr.gidNumeroCaixa
        Dim DATAHOJE As String = Format(Now, "ddMMyyyy")
        If Not flgStatusCaixa = True And DataSistema = DATAHOJE Then
            FrmBalcao.lblNomeCaixa.Text = NomeCaixa
            FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
            FrmBalcao.lblIdCaixa.Text = idNumero
            FrmBalcao.Show()

            ' Item rows go to FrmBalcao one at a time. The item code goes into the barcode box,
            ' with quantity 1 and this form's discount, and then BuscaProduto is called so it sees
            ' those values.
            For Each Dr As DataGridViewRow In DataGridView1.Rows

                Dim qtd = "1"
                Dim idproduto As String = Dr.Cells(2).Value
                Dim descproduto As String = Dr.Cells(3).Value
                Dim valorproduto As String = Dr.Cells(4).Value
                FrmBalcao.txtcodigoBarras.Text = idproduto
                FrmBalcao.lblatendente.Text = MDIprincipal.lblUser.Text
                FrmBalcao.txtquantidade.Text = qtd
                FrmBalcao.txtdesconto.Text = txtDesconto.Text
                FrmBalcao.BuscaProduto()
            Next
            ' Once every item is sent, payment defaults to Dinheiro and the paid-amount box gets
            ' focus with its text selected for typing.
            FrmBalcao.cboPagamento.Text = "Dinheiro"
            FrmBalcao.txtvalorPago.Focus()
            FrmBalcao.txtvalorPago.SelectAll()
            Me.Hide()
            Dispose()
            Me.Close()
            Exit Sub
        Else
            'FAZER O PROCEDIMENTO SE FOR UM CAIXA NOVO 
            Try
                ' Abrindo Caixa 
                If MsgBox("Deseja Abrir um Novo Caixa", MsgBoxStyle.YesNo, "Caixa") = MsgBoxResult.Yes Then

                    Dim SaldoAnterior As String
                    ' If the user cancels or types a non-numeric answer, FormatNumber throws, the
                    ' error message is shown and no register is created.
                    SaldoAnterior = InputBox("Qual O Saldo Atual do Seu Caixa?", "Saldo anterior")
                    SaldoAnterior = FormatNumber(SaldoAnterior, 2)
                    DataSistema = Format(Now, "ddMMyyyy")
                    ' "HH" is the 24-hour clock, so 14:05 gives "1405".
                    Dim horaSistema As String = Format(Now, "HHmm")
                    flgStatusCaixa = "False"
                    ' The register name is "Ca" followed by the eight ddMMyyyy digits.
                    Dim NomeNovoCaixa As String = "Ca" & DataSistema
                    Dim COD As String = MDIprincipal.lblIdAdmin.Text
                    ' Opens the register with status "False", which the status test in
                    ' ResultadoTrue accepts as open.
                    cr.CadastraAbreCaixa(NomeNovoCaixa, DataSistema, horaSistema, flgStatusCaixa, SaldoAnterior, SegundaData, IdResp, COD)
                    FrmBalcao.lblNomeCaixa.Text = NomeNovoCaixa
                    ' Reads the new register back so that cr's fields hold its number before
                    ' ResultadoTrue runs again. If the reread register still fails the status or
                    ' date test, the user is asked again whether to open one.
                    resultado = cr.BuscaCaixaAberto(DataSistema, IdResp, COD)
                    idNumero = cr.gidNumeroCaixa
                    Dim DataCaixa As String = cr.gIdDataCaixa
                    FrmBalcao.lbldataCaixa.Text = Format(Now, "dd/MM/yyyy")
                    FrmBalcao.lblIdCaixa.Text = idNumero
                    ' With the register now open, the items are sent to the counter.
                    If resultado = True Then ResultadoTrue()
                End If
            Catch ex As Exception
                MsgBox("Ocorreu um Erro em Criar um Caixa,Contate o suporte", vbExclamation, "Criação Caixa")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Gathers payment values from this form and the current order, then looks up today's register
    ''' using the MDIprincipal reference. The register name, number, date and attendant are then
    ''' replaced by the values already on FrmBalcao. The loop only puts each item code into
    ''' FrmBalcao's barcode box and calls BuscaProduto, before showing that form.
    ''' </summary>
    Sub IrCAIXA()
        Dim NumeroCaixa As String

        Dim TipoPagamentoDINHEIRO, TrocoPagamento, DescontoPagamento, SubTotal, ValorTotal2, ValorTotal As String
        Dim TotalPagamento As Decimal

        Dim lblidCaixa, lblNomeCaixa As String
        Dim resultadoBusca As Boolean
        Dim lbldataCaixa As String

        Dim codigoCod, Obs, controle, codigoAdm, idAdmin, Acesso As String

        Dim mc As New Configuracoes

        'PEGANDO OS VALORE DOS LABELS AOS CAMPOS
        lblidCaixa = lblid.Text
        lblNomeCaixa = lblcaixa.Text
        lbldataCaixa = lbldata.Text

        TrocoPagamento = "0,00"
        DescontoPagamento = txtDesconto.Text


        SubTotal = txttotalOSRegistrado.Text
        ValorTotal2 = "0,00"
        ' These reads are outside the Try, so with no current row, or a total box that CDec cannot
        ' convert, the exception leaves IrCAIXA.
        Obs = "Pedido nº: " & gv.CurrentRow.Cells(19).Value.ToString
        TotalPagamento = CDec(txttotalOSRegistrado.Text)

        controle = "001"

        idAdmin = MDIprincipal.lblUser.Text
        Dim COD As String = MDIprincipal.lblIdAdmin.Text
        Dim myReferencia As Integer = CInt(MDIprincipal.lblReferenciaCaixa.Text)
        'BUSCANDO INFO SOBRE O CAIXA ABERTO
        DataSistema = Format(Now, "ddMMyyyy")
        resultadoBusca = mc.BuscaCaixaAberto(DataSistema, myReferencia, COD)
        lblNomeCaixa = mc.gNomeCaixa
        DataSistema = mc.gIdDataCaixa
        flgStatusCaixa = mc.gFlgStatusCaixa
        horaSistema = mc.ghoraCaixa
        NumeroCaixa = mc.gidNumeroCaixa
        lblidCaixa = FrmBalcao.lblIdCaixa.Text
        lblNomeCaixa = FrmBalcao.lblNomeCaixa.Text
        lbldataCaixa = FrmBalcao.lbldataCaixa.Text
        idAdmin = FrmBalcao.lblatendente.Text

        Try
            ' Any error while filling FrmBalcao is swallowed, and FrmBalcao is then not shown.
            For Each Dr As DataGridViewRow In DataGridView1.Rows

                Dim qtd = "1"
                Dim idproduto As String = Dr.Cells(2).Value
                Dim descproduto As String = Dr.Cells(3).Value
                Dim valorproduto As String = Dr.Cells(4).Value
                FrmBalcao.txtcodigoBarras.Text = idproduto

                FrmBalcao.BuscaProduto()
            Next
            FrmBalcao.Show()
        Catch ex As Exception

        End Try
    End Sub

End Class
