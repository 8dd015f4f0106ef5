' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control in local mode), which no registry
' serves here and which does not run under Mono. Only the members the report screens use. It renders a
' report plainly: RefreshReport reads the .rdlc named by LocalReport.ReportEmbeddedResource from the
' program's assembly and shows, as read-only text, its title (the first text box) and, for each data set
' of the definition, its fields for every row of the data source of the same name. The tool bar's
' Imprimir raises Print and prints that text through a print preview.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' Stored but never read by this stub, so setting it changes nothing on screen; the real
        ''' control zooms the rendered page by it.
        ''' </summary>
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        ''' <summary>
        ''' Of the Show* properties only ShowToolBar and ShowPrintButton are read, by RefreshReport
        ''' to show or hide its single tool bar; the others are kept and ignored, whereas the real
        ''' control hides the matching parts of its interface.
        ''' </summary>
        Public Property ShowToolBar As Boolean = True
        Public Property ShowPrintButton As Boolean = True
        Public Property ShowBackButton As Boolean = True
        Public Property ShowContextMenu As Boolean = True
        Public Property ShowCredentialPrompts As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowPageNavigationControls As Boolean = True
        Public Property ShowParameterPrompts As Boolean = True
        Public Property ShowProgress As Boolean = True
        Public Property ShowPromptAreaButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowStopButton As Boolean = True
        Public Event Print As CancelEventHandler

        Private ReadOnly barra As New ToolStrip
        Private ReadOnly texto As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private proxima As Integer

        Public Sub New()
            Controls.Add(texto)
            Controls.Add(barra)
            barra.Items.Add("Imprimir", Nothing, AddressOf Imprimir)
        End Sub

        Private Shared Function Itens(pai As XContainer, nome As String) As IEnumerable(Of XElement)
            Return pai.Descendants().Where(Function(x) x.Name.LocalName = nome)
        End Function

        Public Sub RefreshReport()
            ' Read only here, so changing ShowToolBar or ShowPrintButton shows only after the next
            ' RefreshReport, not at once as in the real control.
            barra.Visible = ShowToolBar AndAlso ShowPrintButton
            Dim saida As New List(Of String)
            Try
                If Not String.IsNullOrEmpty(LocalReport.ReportEmbeddedResource) Then
                    Dim rdl As XDocument
                    Using s = GetType(ReportViewer).Assembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
                        If s Is Nothing Then Throw New InvalidOperationException("Definição de relatório não encontrada: " & LocalReport.ReportEmbeddedResource)
                        rdl = XDocument.Load(s)
                    End Using
                    saida.Add(Itens(rdl, "Textbox").Select(Function(t) Itens(t, "Value").First().Value).FirstOrDefault())
                    For Each ds In Itens(rdl, "DataSet")
                        Dim nome = ds.Attribute("Name").Value
                        Dim fonte = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = nome)
                        If fonte Is Nothing Then Throw New InvalidOperationException("Nenhuma fonte de dados foi fornecida para " & nome)
                        Dim campos = Itens(ds, "Field").ToList()
                        Dim tabela As New List(Of String()) From {campos.Select(Function(f) f.Attribute("Name").Value).ToArray()}
                        For Each item In CType(ListBindingHelper.GetList(fonte.Value), IEnumerable)
                            Dim p = TypeDescriptor.GetProperties(item)
                            tabela.Add(campos.Select(Function(f) Convert.ToString(p.Find(Itens(f, "DataField").First().Value, True)?.GetValue(item))).ToArray())
                        Next
                        Dim larguras = Enumerable.Range(0, campos.Count).Select(Function(i) tabela.Max(Function(l) l(i).Length)).ToArray()
                        saida.Add("")
                        saida.AddRange(tabela.Select(Function(l) String.Join("  ", l.Select(Function(v, i) v.PadRight(larguras(i)))).TrimEnd()))
                    Next
                End If
            Catch ex As Exception
                saida.Add(ex.Message)
            End Try
            texto.Lines = saida.ToArray()
        End Sub

        Private Sub Imprimir(sender As Object, e As EventArgs)
            Dim args As New CancelEventArgs
            RaiseEvent Print(Me, args)
            If args.Cancel Then Return
            Using doc As New PrintDocument, previa As New PrintPreviewDialog With {.Document = doc}
                AddHandler doc.BeginPrint, Sub() proxima = 0
                AddHandler doc.PrintPage, AddressOf ImprimePagina
                previa.ShowDialog(Me)
            End Using
        End Sub

        Private Sub ImprimePagina(sender As Object, e As PrintPageEventArgs)
            Dim linhas = texto.Lines
            Dim y As Single = e.MarginBounds.Top
            Dim altura = texto.Font.GetHeight(e.Graphics)
            While proxima < linhas.Length AndAlso y + altura <= e.MarginBounds.Bottom
                e.Graphics.DrawString(linhas(proxima), texto.Font, Brushes.Black, e.MarginBounds.Left, y)
                y += altura
                proxima += 1
            End While
            e.HasMorePages = proxima < linhas.Length
        End Sub
    End Class

End Namespace
