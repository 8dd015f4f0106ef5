' Decides whether the logged-in user can work in a cash session (caixa) for today, then resumes
' it, offers to reopen it or creates a new one, and opens FrmBalcao as an MDI child. Load, or
' Button1, calls BuscaDataCaixa, which sets the shared Resultado field. When it is True,
' ResultadoTrue resumes or recreates the session. Otherwise a second lookup finds a closed caixa
' to reopen, or ResultadoFalse creates one. After each lookup call the code reads the values that
' call left in cr's g-prefixed properties.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Public Class FrmValidaCaixa
    Dim DataCriacao, DataSistema, hora, horaSistema, NomeCaixa As String
    Dim Resultado As Boolean
    Dim idNumero As String
    ''' <summary>
    ''' Computed once, when the form instance is created: eight digits, day then month then year. If
    ''' the form lives past midnight, the reopen check compares against the creation day.
    ''' </summary>
    Dim DATA As String = Format(Now(), "ddMMyyyy")
    ''' <summary>
    ''' Same moment with slashes; passed to CadastraAbreCaixa alongside the digit-only date.
    ''' </summary>
    Dim SegundaData As String = Format(Now(), "dd/MM/yyyy")
    ''' <summary>
    ''' Parsed when the instance is created; CInt throws if the label text is not numeric, so the
    ''' form cannot be constructed.
    ''' </summary>
    Dim IdResp As Integer = CInt(MDIprincipal.lblReferenciaCaixa.Text)

    ''' <summary>
    ''' One instance for the whole form, so every method reads the g-prefixed values left by the
    ''' most recent lookup on it.
    ''' </summary>
    Dim cr As New Configuracoes

    Private Sub FrmValidaCaixa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim idAdmin As String = MDIprincipal.lblIdAdmin.Text
        ' DisplayMember and ValueMember are both "Nome", so the combo's selected value is the
        ' employee name itself.
        cboatentendente.DataSource = cr.BuscaFuncionario(idAdmin).WelroRenTbFuncionario
        cboatentendente.DisplayMember = "Nome"
        cboatentendente.ValueMember = "Nome"
        cboatentendente.Text = MDIprincipal.lblUser.Text
        txtdata.Text = FormatDateTime(Now(), DateFormat.ShortDate)

        ' With "0" the caixa check runs at load without waiting for Button1.
        If MDIprincipal.lblNumeroFuncionario.Text = "0" Then
            StatusCaixaAutomatico()
        End If
    End Sub

    ''' <summary>
    ''' Repeats Button1_Click step by step; a change to one must be made in the other.
    ''' </summary>
    Sub StatusCaixaAutomatico()
        FrmBalcao.lblatendente.Text = cboatentendente.Text
        BuscaDataCaixa()

        If Resultado = True Then
            ResultadoTrue()
        Else
            Dim BuscaIdAdmin As String = MDIprincipal.lblIdAdmin.Text
            DataSistema = Format(Now(), "ddMMyyyy")
            ' Overwrites Resultado with the result of a search for a caixa of today that may be
            ' reopened.
            Resultado = cr.BuscaCaixaAbertoNOVOReabre(DataSistema, IdResp, BuscaIdAdmin)
            If Resultado = True Then
                NomeCaixa = cr.gNomeCaixa
                DataSistema = cr.gIdDataCaixa
                Dim flgstatus As String = cr.gFlgStatusCaixa
                horaSistema = cr.ghoraCaixa
                idNumero = cr.gidNumeroCaixa
                ' A flag of True marks a closed caixa, since reopening stores "False". Only a
                ' closed caixa dated today is offered; any other result does nothing.
                If flgstatus = True And DataSistema = DATA Then

                    ' Level "4" is refused; every other level is asked.
                    If MDIprincipal.lblnivel.Text = "4" Then
                        MsgBox("Sua Senha não da Permissão para Reabrir o Caixa! Comunique-se com o seu Supervisor", MsgBoxStyle.Exclamation, "Reabertura Caixa")
                    Else
                        If MsgBox("Deseja Reabrir o Caixa?", MsgBoxStyle.YesNo, "Fechamento Caixa") = MsgBoxResult.Yes Then
                            Dim statusfechado As String = "Reaberto"
                            Dim statusendertreco As String = "Reaberto"
                            flgstatus = "False"
                            ' Marks the caixa open again by writing "Reaberto" to both status
                            ' fields and flag "False".
                            Resultado = cr.ReabreCaixa(idNumero, statusfechado, statusendertreco, flgstatus, BuscaIdAdmin)
                            If Resultado = True Then
                                MsgBox("Caixa Reaberto Com Sucesso!", MsgBoxStyle.Exclamation, "Reabertura Caixa")
                            Else
                                MsgBox("Não foi possível reabrir o Caixa!", MsgBoxStyle.Exclamation, "Reabertura Caixa")
                            End If
                            ' FrmBalcao is not opened after a reopen attempt; the user must run
                            ' the check again to enter the caixa.
                            Me.Dispose()
                        End If
                    End If
                Else
                End If
            Else
                ' No caixa exists for today, so the user is offered a new one.
                ResultadoFalse()

            End If
        End If
        ' Reached on every path, including a declined dialog, before the form is hidden.
        MDIprincipal.lblStatusTelaAberta.Text = "1"
        Me.Hide()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '* Troca Para o Cadastro de Validação de Caixa, Em Falso significa Criar, o True Atualizar
        FrmBalcao.lblatendente.Text = cboatentendente.Text
        BuscaDataCaixa()

        If Resultado = True Then
            ResultadoTrue()
        Else
            '* Descobre Se o Caixa Está Aberto
            Dim BuscaIdAdmin As String = MDIprincipal.lblIdAdmin.Text
            DataSistema = Format(Now(), "ddMMyyyy")
            Resultado = cr.BuscaCaixaAbertoNOVOReabre(DataSistema, IdResp, BuscaIdAdmin)
            If Resultado = True Then
                NomeCaixa = cr.gNomeCaixa
                DataSistema = cr.gIdDataCaixa
                Dim flgstatus As String = cr.gFlgStatusCaixa
                horaSistema = cr.ghoraCaixa
                idNumero = cr.gidNumeroCaixa
                If flgstatus = True And DataSistema = DATA Then

                    If MDIprincipal.lblnivel.Text = "4" Then
                        MsgBox("Sua Senha não da Permissão para Reabrir o Caixa! Comunique-se com o seu Supervisor", MsgBoxStyle.Exclamation, "Reabertura Caixa")
                    Else
                        If MsgBox("Deseja Reabrir o Caixa?", MsgBoxStyle.YesNo, "Fechamento Caixa") = MsgBoxResult.Yes Then
                            Dim statusfechado As String = "Reaberto"
                            Dim statusendertreco As String = "Reaberto"
                            flgstatus = "False"
                            Resultado = cr.ReabreCaixa(idNumero, statusfechado, statusendertreco, flgstatus, BuscaIdAdmin)
                            If Resultado = True Then
                                MsgBox("Caixa Reaberto Com Sucesso!", MsgBoxStyle.Exclamation, "Reabertura Caixa")
                            Else
                                MsgBox("Não foi possível reabrir o Caixa!", MsgBoxStyle.Exclamation, "Reabertura Caixa")
                            End If
                            Me.Dispose()
                        End If
                    End If
                Else
                End If
            Else
                ResultadoFalse()
            End If
        End If
        MDIprincipal.lblStatusTelaAberta.Text = "1"

        Me.Hide()
    End Sub

    ''' <summary>
    ''' Creates today's caixa after confirmation, then queries it back to obtain its numeric id for
    ''' FrmBalcao.
    ''' </summary>
    Sub ResultadoFalse()
        Try
            If MsgBox("Deseja Abrir um Novo Caixa", MsgBoxStyle.YesNo, "Caixa") = MsgBoxResult.Yes Then
                Dim SaudoAnterior As String
                Dim Status As String
                SaudoAnterior = InputBox("Qual O Saldo Atual do Seu Caixa?", "Saldo anterior", "")
                ' Cancel in InputBox also returns an empty string, so it opens with zero.
                If SaudoAnterior = "" Then
                    SaudoAnterior = "0,00"
                End If
                ' FormatNumber uses the current culture; text that is not a number throws and ends
                ' in the Catch message, with no caixa created.
                SaudoAnterior = FormatNumber(SaudoAnterior, 2)
                DataSistema = Format(Now(), "ddMMyyyy")
                ' Twenty-four-hour clock: 14:05 gives "1405".
                Dim DataHora As String = Format(Now(), "HHmm")
                Status = "False"
                ' The name depends only on the date, "Ca" plus the eight digits, so every caixa
                ' opened on one day gets the same name.
                Dim IdCaixa As String = "Ca" & DataSistema
                Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
                cr.CadastraAbreCaixa(IdCaixa, DataSistema, DataHora, Status, SaudoAnterior, SegundaData, IdResp, IdAdmin)
                FrmBalcao.lblNomeCaixa.Text = IdCaixa
                ' This lookup fills cr.gidNumeroCaixa, which is the id shown on FrmBalcao.
                Resultado = cr.BuscaCaixaAberto(DataSistema, IdResp, IdAdmin)
                Dim resultadoidCAixa As String = cr.gidNumeroCaixa
                Dim databuscada As String = cr.gIdDataCaixa
                FrmBalcao.lbldataCaixa.Text = Format(Now(), "dd/MM/yyyy")
                FrmBalcao.lblIdCaixa.Text = resultadoidCAixa
                FrmBalcao.MdiParent = MDIprincipal : FrmBalcao.Show()
            End If
            Exit Sub

        Catch ex As Exception
            ' Any failure in the dialogs or the database calls ends here, and FrmBalcao is not
            ' shown.
            MsgBox("Ocorreu um Erro em Criar um Caixa,Contate o suporte", MsgBoxStyle.Exclamation, "Criação Caixa")

        End Try
    End Sub

    Sub VerificaCAIXAFECHADO()

    End Sub

    ''' <summary>
    ''' Uses the values left by BuscaCaixaAbertoNOVO. The session is loaded for that id before the
    ''' status check, whatever its outcome.
    ''' </summary>
    Sub ResultadoTrue()
        NomeCaixa = cr.gNomeCaixa
        DataSistema = cr.gIdDataCaixa
        Dim flgstatus As String = cr.gFlgStatusCaixa
        horaSistema = cr.ghoraCaixa
        Dim idNumeroCaixa As String = cr.gidNumeroCaixa
        cr.CadastraCarregaSessaoAtual(idNumeroCaixa)
        Dim Dataatual As String = Format(Now(), "ddMMyyyy")
        ' An open caixa (flag False) dated today is resumed. A closed caixa, or one from another
        ' day, falls to the creation dialog.
        If flgstatus = False And DataSistema = Dataatual Then
            FrmBalcao.lblNomeCaixa.Text = NomeCaixa
            FrmBalcao.lbldataCaixa.Text = Format(Now(), "dd/MM/yyyy")
            FrmBalcao.lblIdCaixa.Text = idNumeroCaixa

            FrmBalcao.MdiParent = MDIprincipal
            FrmBalcao.Show()
            ' Copied after Show, so these customer fields are set after FrmBalcao's Load has run.
            FrmBalcao.txtCpf.Text = txtCpf.Text
            FrmBalcao.txtIdCliente.Text = txtIdCliente.Text
            FrmBalcao.txtNomeCliente.Text = txtNomeCliente.Text
            FrmBalcao.txtdelivery.Text = txtdelivery.Text
        Else



            ' Same creation steps as ResultadoFalse.
            Try
                If MsgBox("Deseja Abrir um Novo Caixa", MsgBoxStyle.YesNo, "Caixa") = MsgBoxResult.Yes Then
                    Dim SaudoAnterior As String
                    Dim Status As String
                    SaudoAnterior = InputBox("Qual O Saldo Atual do Seu Caixa?", "Saldo anterior", "")
                    ' An empty answer becomes zero, as in ResultadoFalse.
                    If SaudoAnterior = "" Then
                        SaudoAnterior = "0,00"
                    End If
                    SaudoAnterior = FormatNumber(SaudoAnterior, 2)
                    DataSistema = Format(Now(), "ddMMyyyy")
                    Dim DataHora As String = Format(Now(), "HHmm")
                    Status = "False"
                    Dim IdCaixa As String = "Ca" & DataSistema
                    Dim IdAdmin As String = MDIprincipal.lblIdAdmin.Text
                    cr.CadastraAbreCaixa(IdCaixa, DataSistema, DataHora, Status, SaudoAnterior, SegundaData, IdResp, IdAdmin)
                    FrmBalcao.lblNomeCaixa.Text = IdCaixa
                    Resultado = cr.BuscaCaixaAberto(DataSistema, IdResp, IdAdmin)
                    idNumeroCaixa = cr.gidNumeroCaixa
                    Dim databuscada As String = cr.gIdDataCaixa
                    FrmBalcao.lbldataCaixa.Text = Format(Now(), "dd/MM/yyyy")
                    FrmBalcao.lblIdCaixa.Text = idNumeroCaixa
                    FrmBalcao.MdiParent = MDIprincipal : FrmBalcao.Show()
                End If
                Exit Sub
            Catch ex As Exception
                MsgBox("Ocorreu um Erro em Criar um Caixa,Contate o suporte", MsgBoxStyle.Exclamation, "Criação Caixa")
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Sets Resultado, on which both callers branch, from a search for today's caixa of this
    ''' responsible user and admin.
    ''' </summary>
    Sub BuscaDataCaixa()
        Dim BuscaIdAdmin As String = MDIprincipal.lblIdAdmin.Text
        DataSistema = Format(Now(), "ddMMyyyy")
        Resultado = cr.BuscaCaixaAbertoNOVO(DataSistema, IdResp, BuscaIdAdmin)
    End Sub

    ''' <summary>
    ''' Leaves without any caixa lookup and without setting lblStatusTelaAberta.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Hide()
    End Sub

End Class
