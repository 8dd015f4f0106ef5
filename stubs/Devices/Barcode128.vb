' Stands in for iTextSharp's Barcode128 (namespace iTextSharp.text.pdf), of which WelroRen uses only
' the drawing of a Code 128 symbol as a System.Drawing image (FrmOrdemServico). NuGet's
' iTextSharp.LGPLv2.Core returns a SkiaSharp bitmap from CreateDrawingImage, not a System.Drawing
' image, so it does not serve this call. Draws a real Code 128 (start code C for digit pairs, else
' B; checksum modulo 103; stop), one pixel per module, BarHeight pixels high, with a quiet zone of
' ten modules at each side. Only the members WelroRen calls are here.
Namespace Global.iTextSharp.text.pdf

    Public Class Barcode128
        Public Property BarHeight As Single = 30
        Public Property Code As String = ""
        Public Property GenerateChecksum As Boolean
        Public Property CodeType As Integer = 9

        ' Bar and space widths of the symbol values 0-105, then the stop pattern.
        Private Shared ReadOnly Padroes As String() = (
            "212222 222122 222221 121223 121322 131222 122213 122312 132212 221213 221312 231212 112232 122132 122231 113222 " &
            "123122 123221 223211 221132 221231 213212 223112 312131 311222 321122 321221 312212 322112 322211 212123 212321 " &
            "232121 111323 131123 131321 112313 132113 132311 211313 231113 231311 112133 112331 132131 113123 113321 133121 " &
            "313121 211331 231131 213113 213311 213131 311123 311321 331121 312113 312311 332111 314111 221411 431111 111224 " &
            "111422 121124 121421 141122 141221 112214 112412 122114 122411 142112 142211 241211 221114 413111 241112 134111 " &
            "111242 121142 121241 114212 124112 124211 411212 421112 421211 212141 214121 412121 111143 111341 131141 114113 " &
            "114311 411113 411311 113141 114131 311141 411131 211412 211214 211232 2331112").Split(" "c)

        ' The symbol values of the code: start, data, checksum, stop.
        Private Function Valores() As List(Of Integer)
            Dim v As New List(Of Integer)
            Dim c As String = If(Code, "")
            If c.Length >= 2 AndAlso c.All(AddressOf Char.IsDigit) Then
                v.Add(105)
                For i = 0 To c.Length - 2 Step 2
                    v.Add(CInt(c.Substring(i, 2)))
                Next
                If c.Length Mod 2 = 1 Then v.Add(100) : v.Add(AscW(c(c.Length - 1)) - 32)
            Else
                v.Add(104)
                For Each ch In c
                    v.Add(If(AscW(ch) >= 32 AndAlso AscW(ch) < 128, AscW(ch), AscW("?"c)) - 32)
                Next
            End If
            Dim soma = v(0)
            For i = 1 To v.Count - 1
                soma += v(i) * i
            Next
            v.Add(soma Mod 103)
            v.Add(106)
            Return v
        End Function

        Public Function CreateDrawingImage(ByVal foreground As Color, ByVal background As Color) As Image
            Const margem = 10
            Dim larguras As New List(Of Integer)
            For Each n In Valores()
                larguras.AddRange(Padroes(n).Select(Function(d) AscW(d) - 48))
            Next
            Dim altura = Math.Max(1, CInt(BarHeight))
            Dim bmp As New Bitmap(larguras.Sum() + 2 * margem, altura)
            Using g = Graphics.FromImage(bmp), barra As New SolidBrush(foreground)
                g.Clear(background)
                Dim x = margem
                For i = 0 To larguras.Count - 1
                    If i Mod 2 = 0 Then g.FillRectangle(barra, x, 0, larguras(i), altura)
                    x += larguras(i)
                Next
            End Using
            Return bmp
        End Function
    End Class

End Namespace
