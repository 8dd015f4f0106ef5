Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading
Imports WelroRen

''' <summary>
''' Runs the program's forms the way the program does: on one thread with a message loop, so that
''' VB's default form instances (MDIprincipal, FrmBalcao ...) are the same for every test. Message
''' boxes that a handler shows are answered with OK and their text is kept in Messages.
''' </summary>
Public Module Ui
    Private host As Form
    Public ReadOnly Messages As New List(Of String)

    Private Sub Start()
        If host IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                Dim watch As New Windows.Forms.Timer With {.Interval = 50}
                                AddHandler watch.Tick, AddressOf CloseMessageBoxes
                                watch.Start()
                                host.CreateControl()
                                Dim h = host.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.DialogResult = DialogResult.OK
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs an action on the forms' thread and waits for it.</summary>
    Public Sub Run(action As Action)
        Start()
        Dim failure As Exception = Nothing
        Dim done = host.BeginInvoke(Sub()
                                        Try
                                            action()
                                        Catch ex As Exception
                                            failure = ex
                                        End Try
                                    End Sub)
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the forms' thread is blocked")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Raises a control's Click as a user's click does.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Calls an object's protected On... method, as the event's source does (OnTick, OnKeyUp ...).</summary>
    Public Sub Raise(target As Object, method As String, arg As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {arg})
    End Sub

    ''' <summary>Raises LostFocus as leaving the box does.</summary>
    Public Sub LostFocus(control As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Message boxes are answered OK. A question (Yes/No) that a screen asks right after this call is
    ''' answered Yes instead: the posted call runs first in the box's message loop, before any timer,
    ''' and sets the box's result as it closes.
    ''' </summary>
    Public Sub AnswerYes(screen As Control)
        screen.BeginInvoke(Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                               If box IsNot Nothing Then AddHandler box.FormClosed, Sub() box.DialogResult = DialogResult.Yes
                           End Sub)
    End Sub

    ''' <summary>Lets queued window messages and timers run for a while.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The program's default form instances (MDIprincipal, FrmBalcao ...) of the calling thread: use inside Run.</summary>
    Friend ReadOnly Property Forms As WelroRen.My.MyProject.MyForms
        Get
            Return WelroRen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The main window's labels as login leaves them for a supervisor (level 1) of the tenant: the
    ''' register's responsible (the tenant unless given) and the user; and no messages yet.
    ''' </summary>
    Public Sub LogIn(idAdmin As String, Optional registerReference As String = Nothing, Optional user As String = Nothing)
        Dim main = Forms.MDIprincipal
        main.lblIdAdmin.Text = idAdmin
        main.lblReferenciaCaixa.Text = If(registerReference, idAdmin)
        main.lblUser.Text = If(user, "operador" & idAdmin)
        main.lblnivel.Text = "1"
        Messages.Clear()
    End Sub

    ''' <summary>
    ''' The main window shown for the tenant as login shows it (its Load reads the company row and the
    ''' login screen's user and level, which LogIn's then replace); employee number "1" makes
    ''' FrmValidaCaixa wait for Iniciar instead of checking the register at once.
    ''' </summary>
    Public Function ShowMainWindow(idAdmin As String) As MDIprincipal
        Dim main = Forms.MDIprincipal
        main.lblIdAdmin.Text = idAdmin
        main.Show()
        LogIn(idAdmin)
        main.lblNumeroFuncionario.Text = "1"
        Return main
    End Function

    ''' <summary>
    ''' A product and its stock row as FrmCadastroEstoque registers them (the promotional price left as
    ''' the sale price, as it does when that box is empty).
    ''' </summary>
    Public Sub RegisterProduct(idAdmin As String, name As String, barcode As String, price As String, stock As Decimal,
                               Optional cost As String = "0,00", Optional registered As Date = Nothing, Optional featured As String = "Não")
        Dim cr As New Configuracoes
        Dim day = If(registered = Nothing, Today, registered).ToString("dd/MM/yyyy")
        Assert.True(cr.ModuloCadastraEstoqueMULTICADASTROsemFoto(name, barcode, name, "Fornecedor", "Geral", stock, cost, price, price, "Loja", "", "", "",
                                                                 day, "", "Sim", "", idAdmin, featured, "", "", ""))
        Assert.True(cr.ModuloCadastroEstoqueInicialBuscaIdProdutoMULTICADASTRO(name, barcode, "", idAdmin))
        cr.ModuloCadastroEstoqueInicialMULTICADASTRO(cr.gidnumeroProduto, name, stock, "Geral", "Fornecedor", cost, price, price, "", "Loja", idAdmin)
    End Sub

    ''' <summary>The stock of a product, as the counter reads it.</summary>
    Public Function StockOf(idAdmin As String, barcode As String) As Decimal
        Dim cr As New Configuracoes
        Assert.True(cr.LocalizaBaixaEstoquePeloBalcao(barcode, idAdmin))
        Return CDec(cr.gquantidadeBaixaEstoque)
    End Function

    ''' <summary>Runs SQL with values as @p0, @p1 ... on the connection the TableAdapters use; the rows it reads.</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As DataTable
        Using cn As New SqlConnection(WelroRen.My.MySettings.Default.ConnectionString), cmd As New SqlCommand(text, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim t As New DataTable
            Using da As New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function

    ''' <summary>Moves a list screen's BindingSource to the row whose column holds the value.</summary>
    Public Sub MoveTo(source As BindingSource, column As String, value As Object)
        source.Position = source.Find(column, value)
        Assert.Equal(value, CType(source.Current, DataRowView)(column))
    End Sub

    ''' <summary>Types into a bound box and tabs on, which is when Mono's binding writes the row.</summary>
    Public Sub TypeIn(box As TextBox, text As String)
        Dim f = box.FindForm()
        f.ActiveControl = box
        box.Text = text
        f.SelectNextControl(box, True, True, True, True)
    End Sub

    Public Function GridHas(grid As DataGridView, column As Integer, value As String) As Boolean
        Return grid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) Convert.ToString(r.Cells(column).Value) = value)
    End Function

    ''' <summary>Text the report viewer of a screen shows.</summary>
    Public Function Relatorio(f As Form, Optional nome As String = "ReportViewer1") As String
        Return f.Controls.Find(nome, True)(0).Controls.OfType(Of TextBox)().Single().Text
    End Function

    ''' <summary>Some line of the text holds every part.</summary>
    Public Sub TemLinha(texto As String, ParamArray partes As String())
        Assert.True(texto.Split(ChrW(10)).Any(Function(l) partes.All(Function(p) l.Contains(p))), String.Join(" + ", partes) & " not in:" & vbLf & texto)
    End Sub
End Module

''' <summary>
''' Tests run in the run folder that test.sh lays out (WELROREN_RUN), where the program finds the
''' files it reads at fixed paths; the console runner starts them in the assembly's folder.
''' </summary>
Public MustInherit Class ProgramTest
    Protected Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("WELROREN_RUN")
    End Sub
End Class
