' Stands in for the cash drawer, which the coupon printer opens with a pulse on its drawer port. No
' drawer is attached here, so each opening is appended, with its date and time, to gaveta.log in the
' working directory.
Namespace GavetaDinheiro

    Public Class AcionaGaveta
        Public Shared Sub Abrir()
            IO.File.AppendAllText("gaveta.log", Format(Now, "dd/MM/yyyy HH:mm:ss") & " gaveta aberta" & Environment.NewLine)
        End Sub
    End Class

End Namespace
