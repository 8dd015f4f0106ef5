Imports System.IO
Imports WelroRen

''' <summary>
''' Devices and outside services as the program reaches them, each against its stand-in: the CEP
''' services, the printer and the DARUMA printer/drawer, the camera, the ticket panel, the updater.
''' Tenants 600-699.
''' </summary>
Public Class DeviceTests
    Inherits ProgramTest

    Private Shared Function Address(street As Control, name As Control, district As Control, city As Control, uf As Control) As String
        ' The five boxes are joined with "|" so one assertion checks all of them and their order.
        Return String.Join("|", street.Text, name.Text, district.Text, city.Text, uf.Text)
    End Function

    <Fact>
    Public Sub CepFillsCustomerAddressFromXmlService()
        Ui.Run(Sub()
                   Dim f As New FrmCliente
                   f.txtcep.Text = "01310100"
                   ' Leaving the CEP box starts the lookup. The form is never shown.
                   LostFocus(f.txtcep)
                   Assert.Equal("Avenida|Paulista|Bela Vista|São Paulo|SP", Address(f.txtlogradouro, f.txtendereco, f.txtbairro, f.txtcidade, f.txtuf))
                   f.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub CepFillsEmployeeAndSupplierAddressFromSoapService()
        Ui.Run(Sub()
                   Dim func As New FrmFuncionario, forn As New FrmFornecedor
                   func.txtcep.Text = "20040020"
                   forn.txtcep.Text = "80010000"
                   ' The employee and supplier screens each look up their own CEP the same way.
                   LostFocus(func.txtcep)
                   LostFocus(forn.txtcep)
                   Assert.Equal("Avenida|Rio Branco|Centro|Rio de Janeiro|RJ", Address(func.txtlogradouro, func.txtendereco, func.txtbairro, func.txtcidade, func.txtuf))
                   Assert.Equal("Rua|XV de Novembro|Centro|Curitiba|PR", Address(forn.txtlogradouro, forn.txtendereco, forn.txtbairro, forn.txtcidade, forn.txtuf))
                   func.Dispose() : forn.Dispose()
               End Sub)
    End Sub

    ' Opens today's register of the tenant and records a sale paid with the given payment type, as
    ' FrmValidaCaixa and the counter do, then opens the closing screen on it.
    Private Shared Function ClosingScreen(admin As String, payment As String) As FrmFechamentoCaixaDiario
        Dim cr As New Configuracoes
        ' The opening amount of 100,00 plus the 50,00 sale recorded next gives the 150,00 total.
        ' The payment-type name carries the tenant number so each test can find its own printout.
        cr.CadastraAbreCaixa("Ca" & Format(Now, "ddMMyyyy"), Format(Now, "ddMMyyyy"), Format(Now, "hhmm"), "False", "100,00", Format(Now, "dd/MM/yyyy"), 1, admin)
        cr.FechaSessaoOperacaoCaixa("1", "1", 50D, 0D, 50D, "0", payment, 50D, "1", "1", Today, admin)
        LogIn(admin, "1")
        Dim f As New FrmFechamentoCaixaDiario
        f.Show()
        Return f
    End Function

    Private Shared ReadOnly Pdfs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Private Shared Function PdfsNow() As String()
        ' This returns an empty array while the folder does not exist yet.
        Return If(Directory.Exists(Pdfs), Directory.GetFiles(Pdfs), {})
    End Function

    ' CUPS hands the job to its PDF printer, which writes the page to ~/PDF: the text of a page
    ' printed since before that holds the mark, or "" when none comes.
    Private Shared Function Printed(before As String(), mark As String) As String
        ' It runs up to 150 rounds, 200 ms apart, about 30 seconds in all. Each round reads the
        ' text of every PDF not in the snapshot through Ghostscript's txtwrite device and returns
        ' the first text that holds the mark.
        For i = 1 To 150
            For Each pdf In PdfsNow().Except(before)
                Dim gs As New ProcessStartInfo("gs", "-q -sDEVICE=txtwrite -o - """ & pdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
                Dim text = Process.Start(gs).StandardOutput.ReadToEnd()
                If text.Contains(mark) Then Return text
            Next
            Threading.Thread.Sleep(200)
        Next
        Return ""
    End Function

    <Fact>
    Public Sub ClosingPrintsOnThePrinter()
        ' The snapshot is taken before printing, so only PDFs written by this test are searched.
        Dim before = PdfsNow()
        Ui.Run(Sub()
                   Dim f = ClosingScreen("601", "Pix601")
                   Assert.Equal("150,00", f.TotalGeralCAIXA.Text)
                   Ui.Click(f.Button5)
                   f.Dispose()
               End Sub)
        Dim text = Printed(before, "Pix601")
        Assert.Contains("Fechamento", text)
        Assert.Contains("Valor Geral", text)
    End Sub

    ''' <summary>A new install's company (tenant 1) prints quotes and coupons on the seeded printer.</summary>
    <Fact>
    Public Sub SeededCompanyPrintsQuoteAndCoupon()
        Dim before = PdfsNow()
        Ui.Run(Sub()
                   ShowMainWindow("1")
                   RegisterProduct("1", "Caderno 603", "6030001", "12,50", 10)
                   ' More lines than one page holds.
                   Dim q = QuoteTests.Orcamento("", Enumerable.Repeat("Caderno 603", 40).ToArray())
                   ' Button6 prints the quote.
                   Ui.Click(q.Button6)
                   q.Dispose()
               End Sub)
        ' The quote's lines: quantity, product, value; each one printed.
        Dim quote = Printed(before, "Caderno 603")
        TemLinha(quote, "1,00", "Caderno 603", "12,50")
        ' All 40 lines reach the printout across its pages.
        Assert.Equal(40, quote.Split(ChrW(10)).Count(Function(l) l.Contains("Caderno 603")))
        Ui.Run(Sub()
                   ' Tenant 1's register is opened as LojaTest.AbreCaixa does it, but without
                   ' payment types.
                   Call New Configuracoes().CadastraAbreCaixa("Ca" & Format(Now, "ddMMyyyy"), Format(Now, "ddMMyyyy"), Format(Now, "hhmm"), "False", "0,00", Format(Now, "dd/MM/yyyy"), 1, 1)
                   LojaTest.IniciaCaixa()
                   LojaTest.Passa("6030001")
                   ' Yes is answered to the coupon question so F9 prints the coupon. The windows
                   ' are closed afterwards.
                   Ui.AnswerYes(LojaTest.Balcao())
                   LojaTest.Balcao().FechaCompraF9ToolStripMenuItem.PerformClick()
                   LojaTest.Fecha()
               End Sub)
        ' The same snapshot as the quote is used, and the mark "Troco" picks out the coupon's
        ' text.
        TemLinha(Printed(before, "Troco"), "6030001", "Caderno 603")
    End Sub

    <Fact>
    Public Sub ClosingCouponGoesToDarumaAndOpensTheDrawer()
        ' The drawer log is counted first because it lasts across tests. The closing must add
        ' exactly one line to it.
        Dim drawer = If(File.Exists("gaveta.log"), File.ReadAllLines("gaveta.log").Length, 0)
        Ui.Run(Sub()
                   Dim f = ClosingScreen("602", "Pix602")
                   Ui.Click(f.Button6)
                   f.Dispose()
               End Sub)
        Dim roll = File.ReadAllText("daruma.txt")
        ' The roll text must list the payment type with its 50 and the sales total.
        Assert.Contains("Pix602   -   50", roll)
        Assert.Contains("Total de Vendas" & vbLf & "50,00", roll)
        Assert.Equal(drawer + 1, File.ReadAllLines("gaveta.log").Length)
    End Sub

    <Fact>
    Public Sub CameraFrameSavedAsProductPhoto()
        ' The product and stock rows are written directly for tenant 600, and the product's
        ' IdNumero is read back to link the stock row.
        Sql("INSERT INTO WelroRentbNomeProduto (Produto, CodigoBarras, Descricao, Status, IdAdmin) VALUES ('Caneca', '7890000000600', 'Caneca azul', 'Sim', 600)")
        Dim id = CInt(Sql("SELECT IdNumero FROM WelroRentbNomeProduto WHERE IdAdmin = 600").Rows(0)(0))
        Sql("INSERT INTO WelroRentbEstoque (IdProduto, Quantidade, IdAdmin) VALUES (@p0, 5, 600)", id)
        Ui.Run(Sub()
                   LogIn("600")
                   Dim f As New FrmProdutoaddFoto
                   f.Show()
                   f.gv.CurrentCell = f.gv.Rows(0).Cells(1)
                   ' The device dialog is modal: pick the camera from a timer, as a user would.
                   Dim pick As New Windows.Forms.Timer With {.Interval = 100}
                   AddHandler pick.Tick, Sub()
                                             For Each d In Application.OpenForms.OfType(Of AForge.Video.DirectShow.VideoCaptureDeviceForm)().ToList()
                                                 pick.Stop()
                                                 d.AcceptButton.PerformClick()
                                             Next
                                         End Sub
                   pick.Start()
                   ' ButtonCAMARA opens the device dialog that the timer accepts. Pump(600) lets
                   ' frames arrive before Button1 and Button4, the second of which reports the
                   ' save.
                   Ui.Click(f.ButtonCAMARA)
                   Ui.Pump(600)
                   Ui.Click(f.Button1)
                   Ui.Click(f.Button4)
                   Assert.Contains("Produto Alterado Com Sucesso !", Ui.Messages)
               End Sub)
        ' The saved photo is read back from the product row as an image, and it must be 640×480.
        Using photo = Drawing.Image.FromStream(New MemoryStream(CType(Sql("SELECT foto FROM WelroRentbNomeProduto WHERE IdNumero = @p0", id).Rows(0)(0), Byte())))
            Assert.Equal(New Drawing.Size(640, 480), photo.Size)
        End Using
    End Sub

    <Fact>
    Public Sub TicketPanelReceivesTheNextNumber()
        Ui.Run(Sub()
                   ' The mirror box holds 641, so Button1 must show the next number, 642.
                   Forms.MDIprincipal.txtEspelhoPainel.Text = "641"
                   Dim f As New Form5
                   f.Show()
                   Ui.Click(f.Button1)
                   Assert.Equal("642", f.lblSenha.Text)
                   ' The panel gets the number on Timer5's turn.
                   Ui.Raise(Forms.MDIprincipal.Timer5, "OnTick", EventArgs.Empty)
                   Forms.MDIprincipal.Timer4.Enabled = False ' Timer5 hands over to the clock; the panel is left off.
                   f.Dispose()
               End Sub)
        ' The panel's log must hold the number between tabs.
        Assert.Contains(vbTab & "642" & vbTab, File.ReadAllText("panel.log"))
    End Sub

    <Fact>
    Public Sub UpdaterReplacesTheProgramWithTheServedFile()
        Dim run = Environment.CurrentDirectory
        ' These are the served bytes, and the replaced executable must equal them exactly.
        Dim served = File.ReadAllBytes(Path.Combine(run, "www", "www.peldavio.example", "Updater", "WelroRen", "WelroRen.zip"))
        Dim updater = Path.GetFullPath(Path.Combine(run, "..", "..", "src", "UpdatePeldavio", "bin", "Debug", "net48", "UpdatePeldavio.exe"))
        ' A fresh folder with a placeholder WelroRen.exe is where the updater runs.
        Dim scratch = Path.Combine(Path.GetTempPath(), "welroren-update-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(scratch)
        Dim exe = Path.Combine(scratch, "WelroRen.exe")
        File.WriteAllText(exe, "versão antiga")
        ' http_proxy (set by test.sh) takes the download to the services stand-in.
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & updater & """") With {.WorkingDirectory = scratch, .UseShellExecute = False})
        Dim replaced = False
        Try
            ' It checks up to 300 times, 200 ms apart, about a minute. The loop ends when the
            ' executable matches the served bytes and BackupExe.exe is gone, or when the process
            ' exits.
            For i = 1 To 300
                replaced = File.Exists(exe) AndAlso File.ReadAllBytes(exe).SequenceEqual(served) AndAlso Not File.Exists(Path.Combine(scratch, "BackupExe.exe"))
                If replaced OrElse p.HasExited Then Exit For
                Threading.Thread.Sleep(200)
            Next
        Finally
            ' After the download it waits in its message box, before it would start WelroRen.exe.
            If Not p.HasExited Then p.Kill()
            ' WaitForExit makes sure the process has ended before the folder is deleted.
            p.WaitForExit()
        End Try
        Assert.True(replaced)
        Directory.Delete(scratch, True)
    End Sub
End Class
