' Handles the login form. On load it compares the running version with one fetched through
' Configuracoes, allows only one running instance through a named mutex, and restores the saved
' CNPJ field. OK_Click checks the three fields, saves the CNPJ settings, validates the
' credentials, then reads user and cash-register data back from the same Configuracoes object onto
' MDIprincipal labels and starts Timer1, which later shows MDIprincipal. disparaMail sends an HTML
' notice over SMTP using the server and credentials that CarregaConfiguracaoMail loads into shared
' fields.
Imports Tulpep.NotificationWindow
Imports System.Net.Mail
Imports System.Net
Imports System


Partial Public Class login

    Public dadosExterno As String

    'atribuicao respectiva ao horario de hoje
    Dim hora As String
    Dim strBody As String
    Dim anexo As String
    Dim RODAPE As String
    Dim Assunto As String
    Dim destinatario As String
    Dim IdNumeroDestinatario As String
    ''' <summary>
    ''' Used only by Versao: VerificaVersao must run before GversaoSistema is read from it.
    ''' </summary>
    Dim cr As New Configuracoes

    ''' <summary>
    ''' Filled by CarregaConfiguracaoMail and read by disparaMail, so they hold nothing useful until
    ''' that loader has run.
    ''' </summary>
    Dim idnumero As String
        Dim mailaddress As String
        Dim STRsmtp As String
        Dim credencialnome As String
    Dim credencialsenha As String
    Dim resultado As Boolean
    ''' <summary>
    ''' Kept in a shared field so the acquired mutex stays referenced while the process runs.
    ''' </summary>
    Private Shared SingleAppMutex As System.Threading.Mutex


    ''' <summary>
    ''' Creates its single instance lazily on the first read of Instance; the property has no
    ''' declared type, so callers receive Object.
    ''' </summary>
    Public Class Singleton
        Private Shared FInstance As Singleton = Nothing

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance()
            Get
                If FInstance Is Nothing Then
                    FInstance = New Singleton()
                End If

                Return FInstance
            End Get
        End Property
    End Class

    ''' <summary>
    ''' WaitOne(0, False) tries to take the mutex without waiting. False means another process
    ''' already owns the same name, so the handle is closed and End stops this process at once.
    ''' </summary>
    Public Sub mutex()
        ' Gera uma mutex com o nome "SINGLE_INSTANCE_APP_MUTEX"
        SingleAppMutex = New System.Threading.Mutex(False, "SINGLE_INSTANCE_APP_MUTEX")

        ' Verifica se a aplicação já esta rodando
        If SingleAppMutex.WaitOne(0, False) = False Then
            ' Mutex já existe, fecha mutex e aplicação
            SingleAppMutex.Close()
            SingleAppMutex = Nothing
            MessageBox.Show("Já existe uma instância rodando desta aplicação.")
            End
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Try
            dadosExterno = ""
            Dim cl As New Configuracoes


            ' Or evaluates every operand, which is harmless here because each one only reads Text.
            If txtlogin.Text = "" Or txtsenha.Text = "" Or txtCNPJ.Text = "" Then
                MsgBox("Preencha todos os Campos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Validação")
                Exit Sub
            End If
            Dim lg As String = txtlogin.Text
            Dim sn As String = txtsenha.Text

            Dim cnpj As String = txtCNPJ.Text
            Dim stcnpj As Boolean = ckCNPJ.Checked



            ' The CNPJ and its lock state are saved before the credentials are checked, so they
            ' persist even after a failed login.
            My.Settings.CNPJ = txtCNPJ.Text
            My.Settings.Status = ckCNPJ.Checked
            My.Settings.Save()


            Dim idCliente As String
            Dim v As Boolean = cl.LocalizarLogin(lg, sn, cnpj)
            If v = False Then
                MsgBox("Senha Incorreta", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Validação de Senha")
                Label1.Text = ""
                Exit Sub
            End If

            ' These getters read state left on cl by LocalizarLogin, so they must come after that
            ' call succeeds.
            Dim id_ID_Usuario As String = cl.Gidadmin

            cl.GravaIDCliente(id_ID_Usuario)

            lg = cl.glogin
            sn = cl.gsenha
            Dim Snv As String = cl.gnivel
            Dim statuscaixa As Boolean = cl.gStatusCaixa
            Dim idcaixaresp As Integer = cl.GCaixaResp
            lblnivel.Text = Snv


            Label1.Text = "Carregando Sistema ..."

            ' v is always True at this point, because a False result already left the method.
            If v = True Then
                Timer1.Enabled = True
                ' LocalizaRepCaixa must run first; the four getters below read what it loaded.
                cl.LocalizaRepCaixa(idcaixaresp, id_ID_Usuario)
                Dim RespNomeCaixa As String = cl.GRespNomeCaixa
                Dim RespUsuario As String = cl.GRespUsuario
                Dim RespCodItem As String = cl.gRespCodigoUsuario
                Dim RespNumeroCaixa As String = cl.GRespNumeroCaixa

                MDIprincipal.lblRespNome.Text = RespUsuario
                MDIprincipal.lblRespNomeCaixa.Text = RespNomeCaixa
                MDIprincipal.lblReferenciaCaixa.Text = RespCodItem
                ' CarregaConfiguracaoMail later reads this label to pick the mail configuration.
                MDIprincipal.lblIdAdmin.Text = id_ID_Usuario
                txtIdAdmin.Text = id_ID_Usuario
            End If

        Catch ex As Exception
            ' Any failure is only shown in a message box, and the form stays open for another try.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erro")

        End Try

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Close alone would only close the form; End then terminates the whole application.
        Me.Close()
        End
    End Sub

    Private Sub PasswordLabel_Click(sender As System.Object, e As System.EventArgs) Handles PasswordLabel.Click

    End Sub

    ''' <summary>
    ''' Starting from 0, each tick adds 5, so the bar reaches 100 on the 20th tick. MDIprincipal is
    ''' shown exactly once, and after that the Value &lt; 100 test keeps later ticks from doing
    ''' anything.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value < 100 Then
            ProgressBar1.Value += 5
            If ProgressBar1.Value = 100 Then
                MDIprincipal.Show()
            End If
        End If
    End Sub

    Private Sub LogoPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles LogoPictureBox.Click

    End Sub

    ''' <summary>
    ''' Builds "Major.Minor" from the assembly, for example "3.2", and compares it with the trimmed
    ''' server string. A server value of "3.2 " matches and hides BtUpdate; "3.3" shows it.
    ''' </summary>
    Public Sub Versao()

        Dim version As String
        Dim versionMajor As String
        Dim versionMinor As String


        versionMajor = My.Application.Info.Version.Major
        versionMinor = My.Application.Info.Version.Minor
        version = versionMajor & "." & versionMinor

        Dim nomeSistema As String = "WelroRen"
        cr.VerificaVersao(nomeSistema)

        Dim versao As String = cr.GversaoSistema
        versao = versao.Trim

        If version = versao Then
            BtUpdate.Visible = False
        Else
            BtUpdate.Visible = True
        End If

        With My.Application.Info.Version
            LBLVERSAO.Text = "Vr " & .Major & "." & .Minor
        End With

        Dim YearNow As String = Year(Now())

        lblano.Text = "Copyright 1998 - " & YearNow & " - Todos os direitos reservados"


    End Sub

    Public Sub CarregaWebService()
    End Sub


    Public Sub CarregaConfiguracaoMail()
        Dim cm As New Configuracoes

        ' The mail configuration is always looked up with id "1" together with the admin id.
        idnumero = "1"

        ' Before a login succeeds, this label still holds whatever value it had at design time.
        Dim string_my_idAdmin As String = MDIprincipal.lblIdAdmin.Text
        resultado = cm.BuscaConfiguracaoMail(idnumero, string_my_idAdmin)

        mailaddress = cm.gMailaddress
        STRsmtp = cm.gsmtp
        credencialnome = cm.gcredencialnome
        credencialsenha = cm.gcredencialsenha
    End Sub

    Public Sub disparaMail(ByVal empresa As String, ByVal ip As String, ByVal data As Date, ByVal situacao As String)

        Dim assuntoMail As String = "Serial"
        Dim cmail As New Configuracoes

        Dim ua As Boolean

        Dim email As String = "serial@vendor.example"
        Dim Emaildestino As String = email
        Dim mailMessage As MailMessage = New MailMessage()

        '*****CONFIG EMAIL********
        CarregaConfiguracaoMail()


        '*****MENSAGEM****
        RODAPE = "http://www.vendor.example/mailbag/rodape.png"


        Dim stMins As String

        Emaildestino = Emaildestino.Trim

        Dim ImagemTopoNews As String = "http://www.vendor.example/toponews/news.jpg"
        Dim imgAvisoPgt As String = "http://www.vendor.example/logo/welrorenAniversario.jpg"


        ' ISO-8859-1 is used so that accented Portuguese text in the subject and body is encoded
        ' correctly.
        mailMessage.SubjectEncoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
        mailMessage.BodyEncoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
        mailMessage.From = New MailAddress(mailaddress)
        mailMessage.[To].Add(New MailAddress(Emaildestino))
        mailMessage.Subject = assuntoMail

        mailMessage.IsBodyHtml = True

        ' The body shows today's short date rather than the date passed by the caller.
        data = FormatDateTime(Now(), DateFormat.ShortDate)

        ' The parameters are concatenated into the HTML as they are, with no encoding.
        mailMessage.Body = "<html><body>Mail serial WELROREN<BR>Empresa:" & empresa & "<BR>Ip:" & ip & "<BR>Data:" & data & "<BR>Situção:" & situacao & "</body></html>"

        Dim SmtpClient As SmtpClient = New SmtpClient()
        SmtpClient.Host = STRsmtp
        SmtpClient.Port = 587

        ' Assigning Credentials afterwards replaces the default credentials, so Send uses the
        ' loaded name and password.
        SmtpClient.UseDefaultCredentials = True
        Dim NetworkCred As NetworkCredential = New NetworkCredential(credencialnome, credencialsenha)
        SmtpClient.Credentials = NetworkCred
        ' Send is synchronous, and any SMTP failure propagates to the caller because there is no
        ' handler here.
        SmtpClient.Send(mailMessage)


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/plug/Default.aspx?ID=WelroRen")
    End Sub

    Private Sub login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Versao runs before mutex, so a second instance still queries the version before it
        ' exits.
        CarregaWebService()
        Versao()
        mutex()

        txtCNPJ.Text = My.Settings.CNPJ
        ckCNPJ.Checked = My.Settings.Status


        ' A checked box means the CNPJ is remembered and locked; unchecked lets the user edit it.
        If ckCNPJ.Checked = False Then
            txtCNPJ.Enabled = True

        Else
            txtCNPJ.Enabled = False
        End If

    End Sub

    Private Sub ckCNPJ_CheckedChanged(sender As Object, e As EventArgs) Handles ckCNPJ.CheckedChanged

    End Sub

    ''' <summary>
    ''' This repeats the toggle from load so the field's enabled state follows every click.
    ''' </summary>
    Private Sub ckCNPJ_Click(sender As Object, e As EventArgs) Handles ckCNPJ.Click
        If ckCNPJ.Checked = False Then
            txtCNPJ.Enabled = True

        Else
            txtCNPJ.Enabled = False
        End If

    End Sub



    Private Sub BtUpdate_Click(sender As Object, e As EventArgs) Handles BtUpdate.Click
        ' The updater is started as a separate process, and End then closes this one, presumably
        ' so it can be replaced.
        System.Diagnostics.Process.Start("UpdatePeldavio.exe")
        End
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
