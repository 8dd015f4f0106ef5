Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' Reprints a SAT coupon: the CFe XML files of the sales, kept in the folder FrmBalcao names
''' (TextBox3), newest first, so the first one is the last sale's coupon.
''' </summary>
Public Class Form4

    Dim PastaCupons As String = "C:\PeldavioXML\CFe\Venda\"

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaCupons()
    End Sub

    Public Sub CarregaCupons()
        ListBox1.Items.Clear()
        Try
            ' The folder is taken from the full path, so the same lines also find the files where
            ' the whole path is one file name in the working folder (Mono on Linux).
            Dim pasta As String = Path.GetFullPath(PastaCupons)
            For Each arquivo In Directory.GetFiles(Path.GetDirectoryName(pasta & "x"), "*.xml").Where(Function(a) a.StartsWith(pasta)).OrderByDescending(Function(a) File.GetLastWriteTime(a))
                ListBox1.Items.Add(arquivo)
            Next
        Catch ex As Exception
        End Try
        If ListBox1.Items.Count > 0 Then
            ListBox1.SelectedIndex = 0
        Else
            txtCupom.Text = "Nenhum cupom S@t encontrado"
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            txtCupom.Text = TextoCupom(ListBox1.SelectedItem.ToString)
        Catch ex As Exception
            txtCupom.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The extract text of a CFe: issuer, coupon number and date, items, total and access key.
    ''' </summary>
    Public Function TextoCupom(ByVal arquivo As String) As String
        Dim xml As XDocument = XDocument.Parse(File.ReadAllText(arquivo))
        Dim campo = Function(pai As XElement, nome As String) pai.Descendants.Where(Function(x) x.Name.LocalName = nome).Select(Function(x) x.Value).FirstOrDefault
        Dim infCFe As XElement = xml.Descendants.First(Function(x) x.Name.LocalName = "infCFe")
        Dim emit As XElement = infCFe.Elements.First(Function(x) x.Name.LocalName = "emit")
        Dim texto As String = campo(emit, "xNome") & vbCrLf & "CNPJ " & campo(emit, "CNPJ") & vbCrLf &
            "Extrato No. " & campo(infCFe, "nCFe") & "   " & campo(infCFe, "dEmi") & " " & campo(infCFe, "hEmi") & vbCrLf &
            "CUPOM FISCAL ELETRONICO - SAT" & vbCrLf & StrDup(40, "-") & vbCrLf
        For Each prod In infCFe.Descendants.Where(Function(x) x.Name.LocalName = "prod")
            texto &= campo(prod, "xProd") & vbCrLf & "   " & campo(prod, "qCom") & " x " & campo(prod, "vUnCom") & " = " & campo(prod, "vProd") & vbCrLf
        Next
        texto &= StrDup(40, "-") & vbCrLf & "TOTAL R$ " & campo(infCFe, "vCFe") & vbCrLf & "Chave: " & infCFe.@Id & vbCrLf & "REIMPRESSAO"
        Return texto
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim Impresso As New PrintDocument
            AddHandler Impresso.PrintPage, AddressOf Relatorio
            Dim preview As New PrintPreviewDialog
            With preview
                .Document = Impresso
                .WindowState = FormWindowState.Maximized
                .Text = "Cupom S@t"
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Relatorio(sender As Object, e As PrintPageEventArgs)
        e.Graphics.DrawString(txtCupom.Text, New Font("Courier New", 8), Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub
End Class
