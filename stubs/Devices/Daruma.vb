' Stands in for the DARUMA DUAL thermal printer and its cash drawer, driven through DarumaFramework
' (FrmFechamentoCaixaDiario, "Cupom Daruma"). What would go on the paper roll is appended to
' daruma.txt in the working folder as 48-column text, with the DUAL tags the program sends carried
' out: <ce> centres, <ad> aligns right, <tc>X</tc> fills the line with X, <l> and <sl>N</sl> feed
' lines, <gui> cuts the paper (a marked line); other tags (<b>, <e>, <s>, <c>, <i>) only change the
' type face and are dropped. Each call prints as its own line(s). Each drawer opening is appended
' to gaveta.log. The functions return 1, DarumaFramework's code for success.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class DARUMA
    Public Shared iRetorno As Integer
    Private Const Colunas As Integer = 48

    Public Shared Function iImprimirTexto_DUAL_DarumaFramework(ByVal stTexto As String, ByVal iTam As Integer) As Integer
        Dim t As String = If(stTexto, "")
        If iTam > 0 AndAlso iTam < t.Length Then t = t.Substring(0, iTam)
        t = Regex.Replace(t, "<tc>(.)</tc>", Function(m) New String(m.Groups(1).Value(0), Colunas))
        t = Regex.Replace(t, "<sl>(\d+)</sl>", Function(m) New String(ChrW(10), CInt(m.Groups(1).Value)))
        t = Regex.Replace(t, "<l>(</l>)?", vbLf)
        t = Regex.Replace(t, "<gui>(</gui>)?", vbLf & "- - - - - - - - - - corte - - - - - - - - - - - " & vbLf)
        t = Regex.Replace(t, "</?(b|e|s|c|i|dt|hr)>", "")
        t = Regex.Replace(t, "<ce>(.*?)</ce>", Function(m) Alinha(m.Groups(1).Value, True), RegexOptions.Singleline)
        t = Regex.Replace(t, "<ad>(.*?)</ad>", Function(m) Alinha(m.Groups(1).Value, False), RegexOptions.Singleline)
        ' Lines longer than the roll go on in the next line, as the printer does.
        t = Regex.Replace(t, "[^\n]{" & Colunas & "}(?=[^\n])", "$0" & vbLf)
        File.AppendAllText("daruma.txt", t & vbLf)
        Return 1
    End Function

    Public Shared Function iAcionarGaveta_DUAL_DarumaFramework() As Integer
        File.AppendAllText("gaveta.log", Format(Now, "dd/MM/yyyy HH:mm:ss") & " gaveta aberta (DARUMA)" & Environment.NewLine)
        Return 1
    End Function

    ' Centres or right-aligns each line of the text within the paper width.
    Private Shared Function Alinha(ByVal texto As String, ByVal centro As Boolean) As String
        Dim linhas = texto.Split(ChrW(10))
        For i = 0 To linhas.Length - 1
            Dim sobra = Math.Max(0, Colunas - linhas(i).Length)
            If linhas(i) <> "" Then linhas(i) = New String(" "c, If(centro, sobra \ 2, sobra)) & linhas(i)
        Next
        Return String.Join(vbLf, linhas)
    End Function
End Class
