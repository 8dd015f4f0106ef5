''' <summary>
''' Where the NF-e monitor program takes its commands: its folder and the command file in it, the
''' same file that FrmOrcamentoProdutos.Button17 writes.
''' </summary>
Public Class EnderecoXML
    Public Property EnderecoPath As String = "C:\ACBrMonitorPLUS\"
    Public Property gEnderecoPath As String = EnderecoPath & "Ent.txt"
End Class
