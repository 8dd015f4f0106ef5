' Lists a client's e-mail addresses in a grid and exports them to text files. On load, the grid is
' filled from Configuracoes for the admin id shown on the main MDI form, and the row count is
' displayed. Clicking Button3 runs CarregaEmail, which takes every grid row and checks column 1
' against an e-mail pattern. Each matching address goes to a per-day "Validado" file, and a line
' with ID, e-mail and phone goes to a per-day "Completo" file.
Imports System.Text.RegularExpressions

Public Class FrmExportaEmailClientes
    Dim email As String


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub FrmExportaEmailClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaGV()
    End Sub
    Sub CarregaGV()

        Dim op As New Configuracoes
        Dim idadmin As String = MDIprincipal.lblIdAdmin.Text

        ' CarregaEmail reads column 0 as the ID, column 1 as the e-mail and column 2 as the phone,
        ' so the result must keep that column order.
        Me.gv.DataSource = op.ExportaEmailClientes(idadmin).WelroRenTbCliente
        gv.Columns.Item(0).Width = 250
        gv.Columns.Item(1).Width = 250
        gv.Columns.Item(2).Width = 250
        LBLcONTADOR.Text = gv.RowCount

    End Sub
    Sub CarregaEmail()


        Dim stream As System.IO.FileStream
        Dim ID As String
        Dim tel As String
        Dim Data As String

        Try
            ' The slashes are removed from the short date, so with a dd/MM/yyyy format the file
            ' name gets eight digits. Runs on the same day therefore share the same two files.
            Data = FormatDateTime(Now, DateFormat.ShortDate)
            Data = Replace(Data, "/", "")
            Dim Fname As String = "C:\ExportWelroRen\Email" & Data & "Validado.txt"
            Dim Fname2 As String = "C:\ExportWelroRen\Email" & Data & "Completo.txt"
            Dim Escritor As System.IO.StreamWriter

            ' Both files are deleted first so that the appends below rebuild them from this run
            ' alone.
            If System.IO.File.Exists(Fname) Then
                System.IO.File.Delete(Fname)
            End If
            If System.IO.File.Exists(Fname2) Then
                System.IO.File.Delete(Fname2)
            End If


            For Each linha As DataGridViewRow In gv.Rows
                ' A null cell becomes an empty string, which fails the pattern, so that row is
                ' skipped.
                email = Convert.ToString(linha.Cells(1).Value)
                ID = Convert.ToString(linha.Cells(0).Value)
                tel = Convert.ToString(linha.Cells(2).Value)




                '======================================================== Gravar o Arquivo TXT===================================================='
                ' Utiliza a classe Regex.
                Dim ExpReg As String = "^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"
                Dim eMailMatch As Match = Regex.Match(email, ExpReg)


                If eMailMatch.Success Then


                    ' The file is appended to if it exists, otherwise created. The writer is
                    ' closed after every row, so each line is saved before the next row.
                    If System.IO.File.Exists(Fname) Then
                        Escritor = New System.IO.StreamWriter(Fname, True)
                        Escritor.WriteLine(email)
                    Else
                        stream = New System.IO.FileStream(Fname, System.IO.FileMode.CreateNew)
                        Escritor = New System.IO.StreamWriter(stream)
                        Escritor.WriteLine(email)
                    End If

                    Escritor.Close()

                    'Exporta com  Email e telefone
                    Dim abc As String = "abc".Insert(1, ControlChars.Tab)


                    Dim b As String = ID & "          -       " & email & "          -        " & tel


                    If System.IO.File.Exists(Fname2) Then
                        Escritor = New System.IO.StreamWriter(Fname2, True)
                        Escritor.WriteLine(b)
                    Else
                        stream = New System.IO.FileStream(Fname2, System.IO.FileMode.CreateNew)
                        Escritor = New System.IO.StreamWriter(stream)
                        Escritor.WriteLine(b)
                    End If

                    Escritor.Close()





                End If
                '======================================================== FIM===================================================='

            Next
            ' This also runs when no row matched, and then no file is created.
            MsgBox("Exportação Realizada com Sucesso !", MsgBoxStyle.Information, "Exportação")

        Catch EX As Exception
            ' A missing folder makes the file calls throw, and the error ends up here.
            MsgBox("Erro na Exportação: " & EX.Message & vbCrLf & "Verifique a pasta e Arquivo - C:\ExportWelroRen\Email.txt- Estão Criadas no Computador ", MsgBoxStyle.Critical, "VALIDAÇÃO")
        End Try
    End Sub


    Sub gravatxt()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CarregaEmail()
    End Sub

End Class
