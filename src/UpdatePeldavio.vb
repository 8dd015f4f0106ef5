Imports System.IO
Imports System.Data.OleDb
Imports System.Security.Cryptography
Module UpdatePeldavio
    Sub Main()

        ' Running instances are killed first, and the two-second pause gives them time to exit and
        ' release the executable before it is replaced.
        KillProcesses()

        System.Threading.Thread.Sleep(2000)

        Operacao()

    End Sub

    Sub Operacao()
        Console.WriteLine("Iniciando Update .....")
        Console.WriteLine("BAIXANDO ARQUIVOS AGUARDE .....")
        ' Nothing happens when the executable is not in the working directory, so only an existing
        ' install is replaced.
        If IO.File.Exists("WelroRen.exe") Then
            ' A backup copy is made before the delete so that a failed download can be rolled back
            ' in the Catch block.
            IO.File.Copy("WelroRen.exe", "BackupExe.exe", True)
            IO.File.Delete("WelroRen.exe")
            Try
                ' The download is written straight to the executable's name. If it throws, control
                ' jumps to the Catch, and the success output, cleanup and restart are all skipped.
                My.Computer.Network.DownloadFile("https://www.peldavio.example/Updater/WelroRen/WelroRen.zip", "WelroRen.exe")
                Console.WriteLine("*********************************************************")
                Console.WriteLine("*********************************************************")
                Console.WriteLine("**************** Arquivo Baixado com Sucesso  ***********")
                Console.WriteLine("#########################################################")
                Console.WriteLine("########                                             ####")
                Console.WriteLine("########               Sistema Peldavio               ####")
                Console.WriteLine("########                                             ####")
                Console.WriteLine("#########################################################")
                Console.WriteLine("*********************************************************")
                Console.WriteLine("*********************************************************")
                Console.WriteLine("*********************************************************")
                Console.WriteLine("***************        www.peldavio.example          *****")
                Console.WriteLine("****  Nossa empresa Desenvolve Games para toda familia **")
                Console.WriteLine("***************       Indique para seus amigos      *****")
                Console.WriteLine("***************       Nosso Centro de pesquisa      *****")
                Console.WriteLine("*********************************************************")
                Console.WriteLine("** Dedico este Programa a minha Esposa e Filhos  ********")
                Console.WriteLine("*********************************************************")

                Console.Beep()
                Console.Beep()
                ' The backup and the version file are removed only after a successful download.
                IO.File.Delete("BackupExe.exe")
                IO.File.Delete("versao.txt")
                MsgBox("Atualização Realizada com Sucesso", MsgBoxStyle.Exclamation, "Atulização Peldavio")
                System.Diagnostics.Process.Start("WelroRen.exe")

            Catch ex As Exception
                Console.WriteLine(ex.Message)
                ' Restores the previous executable from the backup. If the backup is missing,
                ' nothing is restored.
                If IO.File.Exists("BackupExe.exe") Then
                    IO.File.Copy("BackupExe.exe", "WelroRen.exe", True)
                End If
            End Try

        End If
    End Sub

    Public Sub KillProcesses()
        ' GetProcessesByName matches the process name without the .exe extension.
        Dim myproc() As Process = Process.GetProcessesByName("WelroRen")
        Try
            For Each proc As Process In myproc
                Try
                    ' A failure to kill one process is swallowed, so the loop goes on to the
                    ' remaining processes.
                    proc.Kill()
                Catch

                End Try
            Next
        Catch

        Finally

            ' Every Process object is disposed in Finally, whether or not its kill succeeded.
            For Each proc As Process In myproc

                Try
                    proc.Dispose()
                Catch

                End Try

            Next
        End Try
    End Sub
End Module
